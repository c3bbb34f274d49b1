' Declares, as one part of the main form class, the camera, overlay, module-panel and test
' controls that other parts of the form lay out and handle, plus five delegate types that each
' take a single Boolean. The control fields are Friend WithEvents, so handlers elsewhere in the
' class can bind to their events through Handles clauses. The delegates give those parts a typed
' way to hand an enable flag to a method.
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Management

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one detaches the
    ''' Handles-bound handlers from the old control and attaches them to the new one, while a field
    ''' holding Nothing raises no events.
    ''' </summary>
    Friend WithEvents MetroSetLabel_CAMERA_PILOTHEAD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_RECONMODE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_PITVIEW As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_CAMERA_MAPDRAW As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_CAMERA_MAPDRAW As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_MAPVIEW As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_CAMERA_THEATERMEAS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_CAMERA_THEATERCOORDS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_CAMERA_UNITLABELS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_CAMERA_THEATERICONS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_CAMERA_THEATERFILTER As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_CAMERA_THEATER_FILTER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents TextBox_PRESET_CHANGES As System.Windows.Forms.TextBox
    Friend WithEvents MetroSetLabel_CAMERA_UNITLABELS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_THEATERICONS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_LATLONG As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_CAMERA_MEASUNITS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents RichTextBox_MOD_ENTRY As System.Windows.Forms.RichTextBox
    Friend WithEvents Button_ED_GAME_MODE As System.Windows.Forms.Button
    Friend WithEvents Button_ED_SIMULATION As System.Windows.Forms.Button
    Friend WithEvents Button_ED_BETA_CHANGELOGS As System.Windows.Forms.Button
    Friend WithEvents Panel_CPN_UH1H_TLS As System.Windows.Forms.Panel
    Friend WithEvents Button_INSTALL_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents Button_UNINSTALL_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents Button_MANUAL_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents Button_SHOP_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents MetroSetCheckBox_CPN_UH1H_TLS As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button_STEAM_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents Button_CPN_UH1H_TLS As System.Windows.Forms.Button
    Friend WithEvents Panel_TEST As System.Windows.Forms.Panel
    Friend WithEvents MetroSetCheckBox1 As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each overlay switch is declared next to a label with the same suffix, but nothing in these
    ''' declarations links the two, so renaming one does not update the other.
    ''' </summary>
    Friend WithEvents MetroSetSwitch_OVERLAY_COMPASS_TAPE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_OVERLAY_TAC_MAP As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_OVERLAY_AC_MODE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_OVERLAY_COMPASS_TAPE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_OVERLAY_TAC_MAP As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_OVERLAY_AC_MODE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_OVERLAYS As MetroSet_UI.Controls.MetroSetLabel

    ''' <summary>
    ''' All five delegates share the shape Sub(Boolean) yet are distinct types, so an instance of
    ''' one cannot be assigned to a variable of another; AddressOf can bind any Sub taking one
    ''' Boolean to any of them, and an instance can be passed to Control.Invoke with the Boolean to
    ''' run its target on the form's thread.
    ''' </summary>
    Public Delegate Sub SCAN_LOCK(enable As Boolean)
    Public Delegate Sub SCAN_TimerEnable(enable As Boolean)
    Public Delegate Sub SCAN_UNLOCK(enable As Boolean)
    Public Delegate Sub UPDATE_BUILDS(enable As Boolean)
    Public Delegate Sub UPDATE_PRESETS(enable As Boolean)

End Class
