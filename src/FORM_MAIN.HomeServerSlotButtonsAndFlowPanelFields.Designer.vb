Imports MetroSet_UI.Enums
Imports MetroSet_UI.Extensions
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports MetroSet_UI.Child
Imports MetroSet_UI.Design
Imports MetroSet_UI.Components
Imports System.Math
Imports System.Management
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json.Linq
Imports System.Diagnostics.Debug
Imports Newtonsoft.Json.Serialization

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    Friend WithEvents HOME_FLOW_EXT_APPS As FlowLayoutPanel
    Friend WithEvents HOME_OLYMPUS_LAUNCH As Button
    Friend WithEvents HOME_FLOW_SIM_LAUNCHERS As FlowLayoutPanel
    Friend WithEvents HOME_DIVIDER_000 As MetroSet_UI.Controls.MetroSetDivider
    ''' <summary>
    ''' The order of these field declarations has no effect on layout, tab order or z-order. Those
    ''' follow the order in which controls are added to their containers.
    ''' </summary>
    Friend WithEvents HOME_SLOT7_BUTTON As Button
    Friend WithEvents HOME_SLOT12_BUTTON As Button
    Friend WithEvents HOME_SLOT11_BUTTON As Button
    Friend WithEvents HOME_SLOT10_BUTTON As Button
    Friend WithEvents HOME_SLOT9_BUTTON As Button
    Friend WithEvents HOME_SLOT8_BUTTON As Button
    Friend WithEvents BUILDS_MENU_CLIENT_SLOTS As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SERVER_SLOTS As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SEPARATOR_02 As ToolStripSeparator
End Class
