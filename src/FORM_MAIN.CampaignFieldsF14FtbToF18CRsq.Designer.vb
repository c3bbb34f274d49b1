Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS As Windows.Forms.Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL As Windows.Forms.Button
End Class
