Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT1_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT2_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT3_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT4_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT5_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_SLOT6_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SYSTRAY_SIM_NONE_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_SCRIPTS_BACKUP As System.Windows.Forms.Button
    Friend WithEvents Button_SCRIPTS_SAVE As System.Windows.Forms.Button
    Friend WithEvents Button_MANAGE_EXT_APPS As System.Windows.Forms.Button
    Friend WithEvents MetroSetSwitch_EXTAPPS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_APPSETTINGS_EXTAPPS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents ContextMenuStrip_THEMES As ContextMenuStrip
    Friend WithEvents THEME_LIGHT_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_DARK_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_MSNEDTR_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_SOFTBLUE_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_ARMY_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_STEEL_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_TRON_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_USN_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_USAF_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEME_MATRIX_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MetroSetTabControl_BUILD_MGMNT As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents MetroSetLabel_DCS_MOD_STATS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UL_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UT_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents BUILD_STATS_UNLC As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_ULMODS_BM As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents BUILD_STATS_UTIL As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UTMODS_BM As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_DC_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_FC_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_TH_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_AP_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_TR_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CP_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_RW_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PR_SIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_DCMODS_BM_PER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents BUILD_STATS_DISC As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_DCMODS_BM As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_FCMACMODS_PER As MetroSet_UI.Controls.MetroSetLabel
End Class
