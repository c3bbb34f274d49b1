' Designer-side half of a compact MetroSet_UI themed form that holds launcher, maintenance, VR,
' server, model-viewer and twelve slot buttons, status labels, a client/server tab control and a
' tooltip, plus padded category tags for log lines. The constructor runs InitializeComponent
' before anything else, and Dispose releases the component container before handing off to the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents MINI_HOME_DEDSERV_GUI_BUTTON As Button
    Friend WithEvents MINI_MT_MODE_ENABLE_CHECKBOX As CheckBox
    Friend WithEvents MINI_HOME_MODELVIEWER_BUTTON As Button
    Friend WithEvents MINI_HOME_LAUNCH_VR_ON_BUTTON As Button
    Friend WithEvents MINI_HOME_DEDSERV_BUTTON As Button
    Friend WithEvents MINI_HOME_LAUNCH_VR_OFF_BUTTON As Button
    Friend WithEvents MINI_HOME_CLEAN_BUTTON As Button
    Friend WithEvents MINI_HOME_UPDATE_BUTTON As Button
    Friend WithEvents MINI_HOME_REPAIR_BUTTON As Button
    Friend WithEvents MINI_HOME_LAUNCH_BUTTON As Button
    Friend WithEvents MINI_HOME_SLOT1_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT2_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT4_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT3_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT6_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT5_BUTON As Button
    Friend WithEvents MINI_HOME_MINI_BUTTON As Button
    Friend WithEvents MINI_HOME_MINIMIZE_BUTTON As Button
    Friend WithEvents MINI_HOME_CLOSE_BUTTON As Button
    Friend WithEvents MINI_TOOLTIP_MASTER As ToolTip
    Friend WithEvents MINI_DIVIDER_LEFT_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MINI_HOME_TELDEVIK_LOGO As PictureBox
    Friend WithEvents MINI_DIVIDER_LEFT_002 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MINI_HOME_SIM_STATUS_LABEL As Label
    Friend WithEvents MINI_FLOW_SIM_LAUNCHERS As FlowLayoutPanel
    Friend WithEvents MINI_TABCONTROL_BUILDS As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents MINI_TAB_CONTROL_BUILDS_CLIENT As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents MINI_TAB_CONTROL_BUILDS_SERVER As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents MINI_HOME_SLOT7_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT12_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT11_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT10_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT9_BUTON As Button
    Friend WithEvents MINI_HOME_SLOT8_BUTON As Button
    Friend WithEvents MINI_HOME_APP_STATUS_LABEL As Label

    ''' <summary>
    ''' These untyped class-level Dim fields are Private Object fields. Each tag is 14 characters,
    ''' three for " | ", an 8-character padded label and three more, so text after any tag starts at
    ''' the same column.
    ''' </summary>
    Dim CAT_APP = " | APP      | "
    Dim CAT_NFO = " | INFO     | "
    Dim CAT_LOD = " | LOAD     | "
    Dim CAT_SAV = " | SAVE     | "
    Dim CAT_CHK = " | CHECK    | "
    Dim CAT_ERR = " | ERROR    | "
    Dim CAT_WRN = " | WARNING  | "
    Dim CAT_SCN = " | SCAN     | "
    Dim CAT_USI = " | APP UI   | "
    Dim CAT_USR = " | USER     | "
    Dim CAT_SPT = " | SUPPORT  | "
    Dim CAT_NET = " | NETWORK  | "
    Dim CAT_SYS = " | SYSTEM   | "
    Dim CAT_SET = " | SETTING  | "
    Dim CAT_SKP = " | SKIPPING | "

    ''' <summary>
    ''' InitializeComponent must run first, or every control field above stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form dispose even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, where managed objects must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
