' Adds to the main form two delegate types, each for a Sub that takes one Boolean and returns
' nothing.
Imports System.Management
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Forms = System.Windows.Forms.Application
Imports IO = System.IO

Partial Public Class FORM_MAIN : Inherits MetroSetForm


    ''' <summary>
    ''' Any method bound to this delegate must take exactly one Boolean.
    ''' </summary>
    Public Delegate Sub SCAN_TimerEnable(enable As Boolean)
    ''' <summary>
    ''' Has the same signature as SCAN_TimerEnable but is a separate type, so an instance of one is
    ''' not directly assignable to the other.
    ''' </summary>
    Public Delegate Sub UPDATE_BUILDS(enable As Boolean)


End Class
