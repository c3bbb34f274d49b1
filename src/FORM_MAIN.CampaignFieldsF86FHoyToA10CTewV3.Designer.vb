Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP As System.Windows.Forms.Button
End Class
