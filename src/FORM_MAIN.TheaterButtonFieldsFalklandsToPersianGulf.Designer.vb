Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_TECHNOLOGY_NS430_L39_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox

    Friend WithEvents MODULES_THEATER_FALKLANDS_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_FALKLANDS_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_FALKLANDS_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_FALKLANDS_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_THEATER_SYRIA_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_SYRIA_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_SYRIA_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_SYRIA_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL As System.Windows.Forms.Button
End Class
