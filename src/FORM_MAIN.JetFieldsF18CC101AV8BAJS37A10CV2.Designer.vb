Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_JETS_F14_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_F18C_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F18C_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_F18C_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_F18C_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_F18C_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_F86F_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F5E_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F16C_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F15C_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_F14_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_C101_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_C101_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_C101_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_C101_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_AV8B_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_AV8B_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_AV8B_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_AV8B_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_AJS37_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_AJS37_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_AJS37_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_AJS37_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_A10CV2_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_A10CV2_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_A10CV2_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_A10CV2_BUTTON_INSTALL As Button
End Class
