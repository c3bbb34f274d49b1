Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_PROPELLER_TF51D_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_PROPELLER_SPITFIRE_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_PROPELLER_P51D_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents TAB_CONTROL_MODULE_UTILITES As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents MODULES_UTILITIES_SRS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_UTILITIES_TACVIEW_BUTTON_SHOP As Button
    Friend WithEvents TAB_CONTROL_MODULE_HOME As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents MODULE_CHART_TYPE As DataVisualization.Charting.Chart
    Friend WithEvents MODULE_CHART_SIZE As DataVisualization.Charting.Chart
    Friend WithEvents MODULES_JETS_SU27_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_SU27_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_SU27_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_SU27_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_SU25T_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_SU25T_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_SU25T_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_SU25T_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_SU25A_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_SU25A_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_SU25A_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_SU25A_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_MIG29_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MIG29_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MIG29_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MIG29_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_MIG21_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MIG21_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MIG21_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MIG21_BUTTON_INSTALL As Button
End Class
