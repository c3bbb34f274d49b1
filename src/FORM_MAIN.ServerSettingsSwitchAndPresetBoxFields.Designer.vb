Option Explicit On
Option Strict On
Imports System.Threading

Imports System.ComponentModel
Imports System.ServiceProcess
Imports System.Security.AccessControl
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN : Inherits MetroSet_UI.Forms.MetroSetForm


#Region "OBJECT DECLARATIONS"

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' handlers to the new instance and unhooks the old one. Setting a field to Nothing leaves
    ''' those handlers silent.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL As System.Windows.Forms.Button
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so it must not set these labels or switches directly.
    ''' ProgressChanged and RunWorkerCompleted come back on the UI thread when RunWorkerAsync is
    ''' called from it.
    ''' </summary>
    Friend WithEvents BACKGROUND_WORKER_MAIN As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' RichTextBox stores line breaks as a bare line feed in Text, so text read back may differ
    ''' from the file it was loaded from.
    ''' </summary>
    Friend WithEvents OPTIONS_PRESET_EDITOR_BOX_A As System.Windows.Forms.RichTextBox
    Friend WithEvents OPTIONS_PRESET_EDITOR_BOX_B As System.Windows.Forms.RichTextBox
    Friend WithEvents SERVER_SETTINGS_RESUME_MODE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox

    ''' <summary>
    ''' Handles clauses and designer code bind to these exact field names, so a rename must update
    ''' every reference together.
    ''' </summary>
    Friend WithEvents SERVER_SETTINGS_SERV_POOL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_CON_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_STTINGS_SERV_PUBL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_RADIO_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_TRIAL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_PURECL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_PUREMD_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_PURESC_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_VOICE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_LIVERY_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_MSNLOOP_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_TAIL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_PURETX_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX As TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERV_MSNSHFL_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents SERVER_SETTINGS_SERVER_NAME_TEXTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_DESC_TEXTBOX As TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_PING_TEXTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_PORT_TEXTBOX As System.Windows.Forms.TextBox
    Friend WithEvents SERVER_SETTINGS_SERVER_PASS_TEXTBOX As System.Windows.Forms.TextBox

#End Region 'OBJECT DECLARATIONS

End Class
