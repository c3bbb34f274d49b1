Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetCheckBox_YAK52 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_TF51D As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_SPITFIRE As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_P51D As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_SRS As Button
    Friend WithEvents Button_SHOP_TACVIEW As Button
    Friend WithEvents MetroSetLabel_HOME_PRESETS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_HOME_BUILDS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_HOME_UTILITY As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UTMODS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_HOME_UNLICENSED As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ULMODS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents Button_SHOP_SU27 As Button
    Friend WithEvents Button_MANUAL_SU27 As Button
    Friend WithEvents Button_UNINSTALL_SU27 As Button
    Friend WithEvents Button_INSTALL_SU27 As Button
    Friend WithEvents Button_SHOP_SU25T As Button
    Friend WithEvents Button_MANUAL_SU25T As Button
    Friend WithEvents Button_UNINSTALL_SU25T As Button
    Friend WithEvents Button_INSTALL_SU25T As Button
    Friend WithEvents Button_SHOP_SU25A As Button
    Friend WithEvents Button_MANUAL_SU25A As Button
    Friend WithEvents Button_UNINSTALL_SU25A As Button
    Friend WithEvents Button_INSTALL_SU25A As Button
    Friend WithEvents Button_SHOP_MIG29 As Button
    Friend WithEvents Button_MANUAL_MIG29 As Button
    Friend WithEvents Button_UNINSTALL_MIG29 As Button
    Friend WithEvents Button_INSTALL_MIG29 As Button
    Friend WithEvents Button_SHOP_MIG21 As Button
    Friend WithEvents Button_MANUAL_MIG21 As Button
    Friend WithEvents Button_UNINSTALL_MIG21 As Button
    Friend WithEvents Button_INSTALL_MIG21 As Button
    Friend WithEvents MetroSetCheckBox_MIG19P As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_SHOP_MIG19P As Button
    Friend WithEvents Button_MANUAL_MIG19P As Button
    Friend WithEvents Button_UNINSTALL_MIG19P As Button
    Friend WithEvents Button_INSTALL_MIG19P As Button
    Friend WithEvents MetroSetCheckBox_SU27 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_SU25T As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_SU25A As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_MIG29 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_MIG21 As MetroSet_UI.Controls.MetroSetCheckBox
End Class
