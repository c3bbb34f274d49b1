' Switches the editing controls on two tab pages of the main form on or off, in matching enable
' and disable pairs. Each method walks only the direct children in its tab page's Controls
' collection, so controls nested inside a panel or group box on that page keep their state. Only
' the listed control types are touched, and labels and other types are left as they are.
Imports System.Management
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Tab page whose direct child controls ADV_LAUNCH_ENABLE and ADV_LAUNCH_DISABLE toggle.
    ''' </summary>
    Friend WithEvents TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS As MetroSet_UI.Child.MetroSetSetTabPage

    ''' <summary>
    ''' Sets Enabled to True on every direct child of the server settings tab that is a Button,
    ''' combo box, switch, default button or TextBox. SERVER_OPTIONS_EDITOR_DISABLE reverses exactly
    ''' this set.
    ''' </summary>
    Sub SERVER_OPTIONS_EDITOR_ENABLE()
        For Each CT As Control In TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls
            If TypeOf CT Is Button Then
                CType(CT, Button).Enabled = True
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(CT, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(CT, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                CType(CT, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf CT Is TextBox Then
                CType(CT, TextBox).Enabled = True
            End If
        Next
    End Sub
    Sub SERVER_OPTIONS_EDITOR_DISABLE()
        For Each CT As Control In TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls
            If TypeOf CT Is Button Then
                CType(CT, Button).Enabled = False
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(CT, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(CT, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                CType(CT, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf CT Is TextBox Then
                CType(CT, TextBox).Enabled = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Covers only text boxes, switches and combo boxes, so a button placed directly on the
    ''' advanced launch tab stays as it is while the rest is locked.
    ''' </summary>
    Sub ADV_LAUNCH_DISABLE()
        For Each CT As Control In TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls
            If TypeOf CT Is TextBox Then
                CType(CT, TextBox).Enabled = False
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(CT, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(CT, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Mirrors ADV_LAUNCH_DISABLE type for type, so a disable followed by an enable leaves these
    ''' three types enabled, whatever their state was before.
    ''' </summary>
    Sub ADV_LAUNCH_ENABLE()
        For Each CT As Control In TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls
            If TypeOf CT Is TextBox Then
                CType(CT, TextBox).Enabled = True
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(CT, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If
            If TypeOf CT Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(CT, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If
        Next
    End Sub
End Class
