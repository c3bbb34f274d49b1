Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MODULES_JETS_A10CV1_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_A10CV1_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_A10CV1_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_A10CV1_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_A10A_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_A10A_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_A10A_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_A10A_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_A10A_BUTTON_INSTALL As Button
    Friend WithEvents MODULES_JETS_C101_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_AV8B_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_AJS37_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_A10CV2_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_A10CV1_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_SU33_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_JETS_SU33_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_SU33_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_SU33_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_SU33_BUTTON_INSTALL As Button
    Friend WithEvents LOGS_MENU As ContextMenuStrip
    Friend WithEvents LOG_MENU_LOGTITLE As ToolStripMenuItem
    Friend WithEvents LOG_MENU_SEPARATOR_01 As ToolStripSeparator
    Friend WithEvents LOG_MENU_LOGOPEN As ToolStripMenuItem
    Friend WithEvents LOG_MENU_LOGSAVE As ToolStripMenuItem
    Friend WithEvents LOG_MENU_LOGCLEAR As ToolStripMenuItem
    Friend WithEvents LOG_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents LOG_MENU_SELECTALL As ToolStripMenuItem
    Friend WithEvents LOG_MENU_COPYALL As ToolStripMenuItem
    Friend WithEvents HOME_LOG_TEXTBOX As TextBox
    Friend WithEvents MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_SU27_TUA_BUTTON_SHOP As Button

End Class
