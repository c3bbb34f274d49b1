' Lets the user load one of seven saved game option files into the preset editor: the default
' Options.lua, a VR preset, or numbered slots one to five, each through its own menu click
' handler. Every handler follows the same path. It raises the full-Lua import flag, logs an
' attempt line, checks that the file exists under the selected saved games folder, stores its path
' in both module fields, then runs the scan step and the settings step in that order. The two
' steps get no arguments, so the fields set beforehand are what tell them which file was chosen. A
' missing file ends the handler after a single error line in the home log.
Imports System.IO
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports System.Net.Mail
Imports System.Management
Imports System.Drawing.Imaging
Imports MetroSet_UI
Imports System.Security.Principal

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''●===============================================
    ''● STARTUP VALUES 								|
    ''●===============================================

    Dim GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE
    ''' <summary>
    ''' This field and the one above are declared without a type, so they are Object. Every handler
    ''' in this file assigns both the same full path string right before the import steps run, and
    ''' the fields keep the last chosen path between clicks.
    ''' </summary>
    Dim GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE


    ''●===============================================
    ''● IMPORT LUA OPTIONS FILE 						|
    ''●===============================================
    Private Sub PRESET_IMPORT_DEF_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_DEF.Click

        ' The flag is raised before the existence check, so it stays True even when the file turns
        ' out to be missing and nothing is imported.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Default Preset")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Options.lua") Then
            ' Worked example: with SELECTED_SAVEGPATH set to D:\Saved, the path becomes
            ' D:\Saved\Config\Options.lua, the same string tested by FileExists just above. The
            ' folder value is joined without a separator check, so it is expected to carry no
            ' trailing backslash.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            ' The second field receives the identical string, so whichever of the two the later
            ' steps consult, they point at the file that was just confirmed to exist.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Options.lua"

            ' The scan is wrapped on its own so that an exception there is logged and the settings
            ' step below still runs against the same file.
            Try
                ' Called with no arguments, it depends on the two path fields being assigned
                ' first. Moving those assignments after this call would leave it with the previous
                ' click's path, or with an unassigned Object on the first click.
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception

                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
                '=====================================================================	
            End Try

            ' This is a separate Try block. If both steps fail, the same error text appears twice
            ' in the log, once per step, and each exception object is dropped without its message
            ' being shown.
            Try
                ' Runs only after the scan has returned or failed, keeping the scan-then-settings
                ' order that every handler here follows.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception

                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' Same sequence as the default handler but aimed at the PresetVR subfolder under
    ''' Config\Presets. Only the path and the log wording differ.
    ''' </summary>
    Private Sub PRESET_IMPORT_VR_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR.Click

        ' Set before checking the file, like the other handlers, so a failed lookup still leaves
        ' it True.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset VR")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua") Then
            ' Example: D:\Saved becomes D:\Saved\Config\Presets\PresetVR\Options.lua, matching the
            ' string checked by FileExists.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            ' Both fields again get the same path, so the scan and settings steps see one
            ' consistent file.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            ' Scan failures are logged and swallowed so the settings step still gets its turn.
            Try
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
                '=====================================================================	
            End Try

            ' If the scan already failed, this step still runs, and a second identical error line
            ' may follow.
            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
                '=====================================================================	
            End Try

        Else

            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' The slot handlers for 01 to 05 differ only in the two-digit folder name, Preset01 through
    ''' Preset05, and the number in the log text. A change to the import sequence has to be repeated
    ''' in each of them and in the default and VR handlers.
    ''' </summary>
    Private Sub PRESET_IMPORT_01_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT1.Click

        ' Raised unconditionally at the start, before the file check decides whether any import
        ' happens.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 01")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua") Then
            ' Example: with the saved games folder D:\Saved, this yields
            ' D:\Saved\Config\Presets\Preset01\Options.lua.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            ' The scan and settings steps are isolated in separate Try blocks so one failing does
            ' not skip the other.
            Try
                ' Must come after both field assignments above, because the call itself receives
                ' no path.
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
                '=====================================================================	
            End Try

            Try
                ' Runs even when the scan threw, because that failure was caught in the previous
                ' block.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' Handler for the second slot. The folder is Preset02; otherwise it matches the other slot
    ''' handlers step for step.
    ''' </summary>
    Private Sub PRESET_IMPORT_02_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT2.Click

        ' Left True afterwards whether or not Preset02 exists.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 02")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua") Then
            ' Example: D:\Saved becomes D:\Saved\Config\Presets\Preset02\Options.lua.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            ' A thrown scan only produces a log line here; control continues to the settings step.
            Try
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
                '=====================================================================	
            End Try

            Try
                ' Always reached once the file exists, regardless of how the scan ended.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' Handler for the third slot, reading Preset03 with the same flag, log, check and two-step
    ''' import.
    ''' </summary>
    Private Sub PRESET_IMPORT_03_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT3.Click

        ' Set before the existence test, so a missing Preset03 still leaves the flag raised.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 03")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua") Then
            ' Example: D:\Saved becomes D:\Saved\Config\Presets\Preset03\Options.lua.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            ' Errors from the scan are reported with the fixed Preset 03 text; the exception
            ' detail is not logged.
            Try
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
                '=====================================================================	
            End Try

            Try
                ' Follows the scan so the two steps keep their fixed order for this slot too.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' Handler for the fourth slot, reading Preset04 and otherwise following the shared sequence.
    ''' </summary>
    Private Sub PRESET_IMPORT_04_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT4.Click

        ' Raised before the file check, as in every handler in this file.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 04")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua") Then
            ' Example: D:\Saved becomes D:\Saved\Config\Presets\Preset04\Options.lua.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            ' The scan is caught separately so the settings step below is still attempted.
            Try
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
                '=====================================================================	
            End Try

            Try
                ' Reached after the scan whether it succeeded or was caught above.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub

    ''' <summary>
    ''' Handler for the fifth and last slot, reading Preset05 with the same sequence as the others.
    ''' </summary>
    Private Sub PRESET_IMPORT_05_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_SLOT5.Click

        ' Stays True even if the Preset05 file is absent, since it is set before the check.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True

        'CHECK CURRENT DATE AND TIME
        '=====================================================================	
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 05")
        '=====================================================================	

        'CHECK IF SELECTED SAVED GAMES PATH FILE EXISTS
        '=====================================================================	
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua") Then
            ' Example: D:\Saved becomes D:\Saved\Config\Presets\Preset05\Options.lua.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua"
            ' A failing scan is logged with the Preset 05 text and does not stop the settings
            ' step.
            Try
                PRESET_EDITOR_IMPORT_SCAN()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 05")
                '=====================================================================	
            End Try

            Try
                ' Last step of the import; its failure produces one more error line and leaves the
                ' handler normally.
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                '=====================================================================	
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 05")
                '=====================================================================	
            End Try

        Else
            '=====================================================================	
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 05")
            '=====================================================================	
        End If
        '=====================================================================	

    End Sub


End Class
