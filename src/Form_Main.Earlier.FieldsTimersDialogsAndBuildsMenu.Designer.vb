Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents StyleManager1 As MetroSet_UI.Components.StyleManager
    Friend WithEvents MetroSetTabControl_MAIN As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents MetroSetTabControl_MODULES As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents PictureBox_LOGO As PictureBox
    Friend WithEvents Timer_SIM As Timer
    Friend WithEvents Timer_UPDATER As Timer
    Friend WithEvents Timer_CLOCK As Timer
    Friend WithEvents Timer_MODELVIEWER2 As Timer
    Friend WithEvents Timer_CUST_INST As Timer
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents FileSystemWatcher1 As IO.FileSystemWatcher
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents MetroSetDivider_LEFT_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MetroSetDivider_LEFT_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MetroSetDivider_LEFT_003 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents TextBox_HTML_CLEAN_STG2 As TextBox
    Friend WithEvents TextBox_HTML_CLEAN_STG1 As TextBox
    Friend WithEvents BUILDS_SLOT_HIGHLIGHT As MetroSet_UI.Controls.MetroSetTile
    Friend WithEvents MetroSetCheckBox_AH64D As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_UH1H As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_SA342 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_MI8MTV2 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_MI24P As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MetroSetCheckBox_KA50 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents ContextMenuStrip_BUILDS As ContextMenuStrip
    Friend WithEvents AlternateLaunchMenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents HOME_SLOT1BUILDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HOME_SLOT2BUILDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HOME_SLOT3BUILDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HOME_SLOT4BUILDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HOME_SLOT5BUILDToolStripMenuItem1 As ToolStripMenuItem
End Class
