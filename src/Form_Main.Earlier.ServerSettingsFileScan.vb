' Reads a fixed set of server settings out of one scanned file, one setting per method, and lists
' each result in TextBox_SERVER_CLEAN. Each method wraps its key in double quotes and passes it
' with the shared SERVERSCANFILE to SearchFile. It stores whatever comes back in a plain field and
' a _RAW field, which start out identical, then appends that value on a new line of the text box.
' SERVERSCANFILE must be set before any method runs. The methods share no other state, so they can
' run in any order, but the call order fixes the order of lines in the text box. Calling a method
' twice overwrites both fields yet adds a second line.
Imports System.ComponentModel
Imports System.IO.Compression
Imports IWshRuntimeLibrary
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports File = System.IO.File
Imports System.Net.Mail
Imports System.Data.Sql
Imports System.Data.SqlTypes

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Every scan method reads this and passes it to SearchFile, so it must hold the file to search
    ''' before the first scan runs.
    ''' </summary>
    Private SERVERSCANFILE

    ''' <summary>
    ''' Each setting has a pair of fields with no As clause, so both are typed Object. After a scan
    ''' both hold the same value; nothing in this class later changes one without the other.
    ''' </summary>
    Private SG_SERV_NAME
    Private SG_SERV_NAME_RAW
    Private SG_SERV_DESC
    Private SG_SERV_DESC_RAW
    Private SG_SERV_PASS
    Private SG_SERV_PASS_RAW
    Private SG_SERV_PORT
    Private SG_SERV_PORT_RAW
    Private SG_SERV_PING
    Private SG_SERV_PING_RAW
    Private SG_SERV_PLYR
    Private SG_SERV_PLYR_RAW
    Private SG_SERV_RSMD
    Private SG_SERV_RSMD_RAW
    Private SG_SERV_PUBL
    Private SG_SERV_PUBL_RAW
    Private SG_SERV_PAUSE
    Private SG_SERV_PAUSE_RAW
    Private SG_SERV_PAUSEUSERS
    Private SG_SERV_PAUSEUSERS_RAW
    Private SG_SERV_MSNLOOP
    Private SG_SERV_MSNLOOP_RAW
    Private SG_SERV_MSNSHFL
    Private SG_SERV_MSNSHFL_RAW
    Private SG_SERV_PLYPL
    Private SG_SERV_PLYPL_RAW
    Private SG_SERV_DYNR
    Private SG_SERV_DYNR_RAW
    Private SG_SERV_TRIAL
    Private SG_SERV_TRIAL_RAW
    Private SG_SERV_SNSR
    Private SG_SERV_SNSR_RAW
    Private SG_SERV_OBJE
    Private SG_SERV_OBJE_RAW
    Private SG_SERV_OWNE
    Private SG_SERV_OWNE_RAW
    Private SG_SERV_LVRY
    Private SG_SERV_LVRY_RAW
    Private SG_SERV_TAIL
    Private SG_SERV_TAIL_RAW
    Private SG_SERV_SCRS
    Private SG_SERV_SCRS_RAW
    Private SG_SERV_VOICE
    Private SG_SERV_VOICE_RAW
    Private SG_SERV_PURECLIENT
    Private SG_SERV_PURECLIENT_RAW
    Private SG_SERV_PUREMODEL
    Private SG_SERV_PUREMODEL_RAW
    Private SG_SERV_PURETEX
    Private SG_SERV_PURETEX_RAW
    Private SG_SERV_PURESCRIPT
    Private SG_SERV_PURESCRIPT_RAW
    ''' <summary>
    ''' The EVENT pairs hold the results for the six keys that begin with event_, scanned by the
    ''' last six methods.
    ''' </summary>
    Private SG_SERV_EVENTCONN
    Private SG_SERV_EVENTCONN_RAW
    Private SG_SERV_EVENTROLE
    Private SG_SERV_EVENTROLE_RAW
    Private SG_SERV_EVENTEJECT
    Private SG_SERV_EVENTEJECT_RAW
    Private SG_SERV_EVENTKILL
    Private SG_SERV_EVENTKILL_RAW
    Private SG_SERV_EVENTCRASH
    Private SG_SERV_EVENTCRASH_RAW
    Private SG_SERV_EVENTTAKEOFF
    Private SG_SERV_EVENTTAKEOFF_RAW

    ''' <summary>
    ''' This is the template for every method below: search for one quoted key, store the result
    ''' twice, then show it. Only the key and the target fields differ from method to method.
    ''' </summary>
    Private Sub SCAN_DCS_SERVER_NAME()
        ' Chr(34) is the double-quote character, so the key sent is "name" with its quotes, six
        ' characters long.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "name" & Chr(34))
        SG_SERV_NAME = CACHEDATA
        SG_SERV_NAME_RAW = CACHEDATA
        ' The newline is written before the value, not after it. So the first scan into an empty
        ' box leaves a blank first line. If the result is Nothing, & treats it as an empty string
        ' and a blank line is added.
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_NAME)
    End Sub
    Private Sub SCAN_DCS_SERVER_DESC()
        ' The key is matched as the quoted token "description", with the same wrapping as every
        ' other scan.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "description" & Chr(34))
        SG_SERV_DESC = CACHEDATA
        SG_SERV_DESC_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_DESC)
    End Sub
    Private Sub SCAN_DCS_SERVER_PASS()
        ' The result is appended to the text box unchanged, the same way as every other setting.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "password" & Chr(34))
        SG_SERV_PASS = CACHEDATA
        SG_SERV_PASS_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PASS)
    End Sub
    Private Sub SCAN_DCS_SERVER_PORT()
        ' The opening quote matters here: as a plain substring, port would also occur inside
        ' "allow_sensor_export", but "port" with a leading quote does not.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "port" & Chr(34))
        ' No conversion to a number happens here; the field keeps whatever object SearchFile
        ' returned.
        SG_SERV_PORT = CACHEDATA
        SG_SERV_PORT_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PORT)
    End Sub
    Private Sub SCAN_DCS_SERVER_PING()
        ' Keys are passed with their casing exactly as written, for example maxPing and maxPlayers
        ' in camel case.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "maxPing" & Chr(34))
        SG_SERV_PING = CACHEDATA
        SG_SERV_PING_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PING)
    End Sub
    Private Sub SCAN_DCS_SERVER_PLYR()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "maxPlayers" & Chr(34))
        SG_SERV_PLYR = CACHEDATA
        SG_SERV_PLYR_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PLYR)
    End Sub
    Private Sub SCAN_DCS_SERVER_RSMD()
        ' This key uses underscores, unlike the camel-case keys above, and is passed exactly as
        ' written.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "resume_mode" & Chr(34))
        SG_SERV_RSMD = CACHEDATA
        SG_SERV_RSMD_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_RSMD)
    End Sub
    Private Sub SCAN_DCS_SERVER_PUBL()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "isPublic" & Chr(34))
        SG_SERV_PUBL = CACHEDATA
        SG_SERV_PUBL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PUBL)
    End Sub
    Private Sub SCAN_DCS_SERVER_PAUSE()
        ' This key and pause_without_clients below are scanned separately; their fields are
        ' independent, though they share the pause_ prefix.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "pause_on_load" & Chr(34))
        SG_SERV_PAUSE = CACHEDATA
        SG_SERV_PAUSE_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PAUSE)
    End Sub
    Private Sub SCAN_DCS_SERVER_PAUSEUSERS()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "pause_without_clients" & Chr(34))
        SG_SERV_PAUSEUSERS = CACHEDATA
        SG_SERV_PAUSEUSERS_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PAUSEUSERS)
    End Sub
    Private Sub SCAN_DCS_SERVER_MSNLOOP()
        ' The keys listLoop and listShuffle are each searched separately, so the two results land
        ' on two separate lines.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "listLoop" & Chr(34))
        SG_SERV_MSNLOOP = CACHEDATA
        SG_SERV_MSNLOOP_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_MSNLOOP)
    End Sub
    Private Sub SCAN_DCS_SERVER_MSNSHFL()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "listShuffle" & Chr(34))
        SG_SERV_MSNSHFL = CACHEDATA
        SG_SERV_MSNSHFL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_MSNSHFL)
    End Sub
    Private Sub SCAN_DCS_SERVER_PLYPL()
        ' From here down, most keys start with allow_; the quotes around each one keep a search on
        ' its own key.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_players_pool" & Chr(34))
        SG_SERV_PLYPL = CACHEDATA
        SG_SERV_PLYPL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PLYPL)
    End Sub
    Private Sub SCAN_DCS_SERVER_TRIAL()
        ' This method sits before the dynamic radio scan while the fields are declared the other
        ' way round; only the call order affects the output.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_trial_only_clients" & Chr(34))
        SG_SERV_TRIAL = CACHEDATA
        SG_SERV_TRIAL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_TRIAL)
    End Sub
    Private Sub SCAN_DCS_SERVER_DYNR()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_dynamic_radio" & Chr(34))
        SG_SERV_DYNR = CACHEDATA
        SG_SERV_DYNR_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_DYNR)
    End Sub
    Private Sub SCAN_DCS_SERVER_SNSR()
        ' The sensor, object and ownship exports are three separate keys, each with its own pair
        ' of fields.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_sensor_export" & Chr(34))
        SG_SERV_SNSR = CACHEDATA
        SG_SERV_SNSR_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_SNSR)
    End Sub
    Private Sub SCAN_DCS_SERVER_OBJE()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_object_export" & Chr(34))
        SG_SERV_OBJE = CACHEDATA
        SG_SERV_OBJE_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_OBJE)
    End Sub
    Private Sub SCAN_DCS_SERVER_OWNE()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_ownship_export" & Chr(34))
        SG_SERV_OWNE = CACHEDATA
        SG_SERV_OWNE_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_OWNE)
    End Sub
    Private Sub SCAN_DCS_SERVER_LVRY()
        ' The key allow_change_skin fills the LVRY pair of fields.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_change_skin" & Chr(34))
        SG_SERV_LVRY = CACHEDATA
        SG_SERV_LVRY_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_LVRY)
    End Sub
    Private Sub SCAN_DCS_SERVER_TAIL()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "allow_change_tailno" & Chr(34))
        SG_SERV_TAIL = CACHEDATA
        SG_SERV_TAIL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_TAIL)
    End Sub
    Private Sub SCAN_DCS_SERVER_SCRS()
        ' Like every scan here, a missing key still produces a line in the text box, whatever
        ' SearchFile returns.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "server_can_screenshot" & Chr(34))
        SG_SERV_SCRS = CACHEDATA
        SG_SERV_SCRS_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_SCRS)
    End Sub
    Private Sub SCAN_DCS_SERVER_VOICE()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "voice_chat_server" & Chr(34))
        SG_SERV_VOICE = CACHEDATA
        SG_SERV_VOICE_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_VOICE)
    End Sub
    Private Sub SCAN_DCS_SERVER_PURECLIENT()
        ' The four require_pure_ keys are scanned by four separate methods, each filling its own
        ' pair of fields.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "require_pure_clients" & Chr(34))
        SG_SERV_PURECLIENT = CACHEDATA
        SG_SERV_PURECLIENT_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PURECLIENT)
    End Sub
    Private Sub SCAN_DCS_SERVER_PUREMODEL()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "require_pure_models" & Chr(34))
        SG_SERV_PUREMODEL = CACHEDATA
        SG_SERV_PUREMODEL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PUREMODEL)
    End Sub
    Private Sub SCAN_DCS_SERVER_PURETEX()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "require_pure_textures" & Chr(34))
        SG_SERV_PURETEX = CACHEDATA
        SG_SERV_PURETEX_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PURETEX)
    End Sub
    ''' <summary>
    ''' Callers use the name ending in PURESCRIPTS, while the fields it fills end in PURESCRIPT.
    ''' </summary>
    Private Sub SCAN_DCS_SERVER_PURESCRIPTS()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "require_pure_scripts" & Chr(34))
        SG_SERV_PURESCRIPT = CACHEDATA
        SG_SERV_PURESCRIPT_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_PURESCRIPT)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTCONN()
        ' The event_ keys keep a capital letter after the underscore, for example event_Connect,
        ' and are passed exactly as written.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Connect" & Chr(34))
        SG_SERV_EVENTCONN = CACHEDATA
        SG_SERV_EVENTCONN_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTCONN)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTROLE()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Role" & Chr(34))
        SG_SERV_EVENTROLE = CACHEDATA
        SG_SERV_EVENTROLE_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTROLE)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTEJECT()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Ejecting" & Chr(34))
        SG_SERV_EVENTEJECT = CACHEDATA
        SG_SERV_EVENTEJECT_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTEJECT)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTKILL()
        ' event_Kill and event_Crash are separate keys, so each scan writes only its own pair of
        ' fields.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Kill" & Chr(34))
        SG_SERV_EVENTKILL = CACHEDATA
        SG_SERV_EVENTKILL_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTKILL)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTCRASH()
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Crash" & Chr(34))
        SG_SERV_EVENTCRASH = CACHEDATA
        SG_SERV_EVENTCRASH_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTCRASH)
    End Sub
    Private Sub SCAN_DCS_SERVER_EVENTTAKEOFF()
        ' This is the last of the event scans; when it is called last, its value is the final line
        ' of the text box.
        Dim CACHEDATA = SearchFile(SERVERSCANFILE, Chr(34) & "event_Takeoff" & Chr(34))
        SG_SERV_EVENTTAKEOFF = CACHEDATA
        SG_SERV_EVENTTAKEOFF_RAW = CACHEDATA
        TextBox_SERVER_CLEAN.AppendText(Environment.NewLine & SG_SERV_EVENTTAKEOFF)
    End Sub
End Class
