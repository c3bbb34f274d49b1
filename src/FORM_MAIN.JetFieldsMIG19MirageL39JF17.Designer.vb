Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_JETS_MIG19_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MIG19_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MIG19_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MIG19_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MIG19_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_SU27_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_SU25T_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_SU25A_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MIG29_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MIG21_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_MIRAGE2000_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MIRAGE2000_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MIRAGE2000_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_MIRAGEF1_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_MIRAGEF1_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_MIRAGEF1_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_L39_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_L39_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_L39_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_L39_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_JF17_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_JF17_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_JF17_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_JF17_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
End Class
