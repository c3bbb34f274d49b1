Imports System.ComponentModel
Imports System.Management
Imports DCS_Updater_GUI_Utility.Nodes_FileLinkXML
Imports MetroSet_UI.Components
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Designer"


    ''' <summary>
    ''' These fields are declared WithEvents so that Handles clauses in the partial class can bind
    ''' to them. Assigning a different control to one of these fields detaches the handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents BUILD_MANAGEMENT_DESTINATION_FOLDER As Label
    Friend WithEvents BUILD_MANAGEMENT_CONFIG_FOLDERS_HEADER As Label
    Friend WithEvents BUILD_MANAGEMENT_SOURCE_FOLDER As Label
    ''' <summary>
    ''' Each folder code has a _SIZE label here, and most codes also have a matching _PER label
    ''' further down. When adding a folder, keep the same code in both names so the pair stays
    ''' aligned.
    ''' </summary>
    Friend WithEvents BUILD_MANAGEMENT_USER_CFG_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_JET_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MOD_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_LIV_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TRK_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SCS_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MSN_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_LOG_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MSH_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SHD_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SVC_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_RSC_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_CPN_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TCH_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TRN_SIZE As Label
    ''' <summary>
    ''' TTL, TCV and USR have a _SIZE label but no _PER label. Code that walks every size label must
    ''' not assume a share label exists for each.
    ''' </summary>
    Friend WithEvents BUILD_MANAGEMENT_USER_TTL_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TCV_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_USR_SIZE As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SCS_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MSN_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_LOG_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MSH_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SHD_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_CFG_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TRN_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_JET_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_MOD_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_LIV_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TRK_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_SVC_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_RSC_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_CPN_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_USER_TCH_PER As Label
    ''' <summary>
    ''' These two _PER labels have no _SIZE counterpart.
    ''' </summary>
    Friend WithEvents BUILD_MANAGEMENT_DCS_UTIL_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_DCS_UNLC_PER As Label
    Friend WithEvents BUILD_MANAGEMENT_MENU_CONFIG As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SHADERS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_METASHADERS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LOGS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MISSIONS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SCREENSHOTS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TRACKS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_LIVERIES As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_MODS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_AIRCRAFT As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TERRAIN As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TECHNOLOGY As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_CAMPAIGNS As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_RESOURCE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_SERVICE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_PROFILE As ToolStripMenuItem
    Friend WithEvents BUILD_MANAGEMENT_MENU_TACVIEW As ToolStripMenuItem
    ''' <summary>
    ''' Despite the header name, this is a ToolStripMenuItem, not a Label like the header above.
    ''' </summary>
    Friend WithEvents BUILD_MANAGEMENT_SAVED_GAMES_HEADER As ToolStripMenuItem

#End Region

End Class
