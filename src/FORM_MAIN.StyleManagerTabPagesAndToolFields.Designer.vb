#Region "IMPORTS"
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json
#End Region

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "FORM VARIABLES"

#Region "CONTAINERS"

#Region "FORM"
    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of FORM_MAIN bind to these fields. Assigning
    ''' a new instance moves the handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents STYLE_MANAGER_MAIN As StyleManager
    Friend WithEvents TAB_CONTROL_MAIN_HOME As Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MAIN_APP_SETTINGS As Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_MAIN_ABOUT As Child.MetroSetSetTabPage
#End Region

#Region "TAB - HOME"
#End Region

#Region "TAB - MODULES"
#End Region

#Region "VIRTUALCLOCK POINTER"
    Friend WithEvents HOME_LOGO As PictureBox
#End Region

#Region "TIMERS"
#End Region

#Region "NOTIFY ICON"
#End Region

#Region "TOOLTIPS"
    Friend WithEvents TOOLTIPS_MAIN As ToolTip
#End Region

#Region "ERROR PROVIDERS"
    Friend WithEvents ERROR_PROVIDER_MAIN As ErrorProvider
#End Region

#Region "FILE SYSTEM WATCHERS"
    ''' <summary>
    ''' FileSystemWatcher raises its events on a thread-pool thread unless SynchronizingObject is
    ''' set, so handlers that touch controls need that or Invoke.
    ''' </summary>
    Friend WithEvents FILE_SYSTEM_WATCHER_MAIN As FileSystemWatcher
#End Region

#Region "DIALOGS"
#End Region

#End Region

#Region "CONTROLS"

#Region "DIVIDERS"
    Friend WithEvents HOME_DIVIDER_LEFT_001 As MetroSetDivider
    Friend WithEvents HOME_DIVIDER_LEFT_000 As MetroSetDivider
#End Region

#End Region

#Region "MODULES TAB"

#Region "GROUPS"
#End Region

#Region "CONTROLS"

#Region "TEXTBOXES"
    Friend WithEvents HOME_HTML_CLEAN_STG2_TEXTBOX As TextBox
    Friend WithEvents HOME_HTML_CLEAN_STG1_TEXTBOX As TextBox
#End Region

#Region "CHECKBOXES"
    ''' <summary>
    ''' Each helicopter check box is its own WithEvents field, so a shared handler has to list every
    ''' one in its Handles clause. A new module needs both a field here and an entry in that list.
    ''' </summary>
    Friend WithEvents MODULES_ROTARYWING_AH64D_CHECKBOX As MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_UH1H_CHECKBOX As MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_SA342_CHECKBOX As MetroSetCheckBox

    Friend WithEvents MODULES_ROTARYWING_MI8MTV2_CHECKBOX As MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_MI24P_CHECKBOX As MetroSetCheckBox
    Friend WithEvents MODULES_ROTARYWING_KA50V2_CHECKBOX As MetroSetCheckBox
#End Region

#End Region


#End Region

#Region "UNSUPPORTED MODULES TAB"
#End Region


#Region "BUILDS MANAGEMENT"
    Friend WithEvents BUILDS_MENU_HEADER As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SEPARATOR_00 As ToolStripSeparator
#End Region


#End Region

End Class
