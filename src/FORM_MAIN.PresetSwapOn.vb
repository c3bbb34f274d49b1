' Swaps the live Options.lua in the Config folder under SELECTED_SAVEGPATH for the Options.lua of
' whichever preset is checked in the presets menu, and writes each step to HOME_LOG_TEXTBOX.
' PRESET_ON archives any earlier copy left in Config\Presets\Default under a timestamped name. It
' then moves the live file into that folder and moves the preset's file into Config. If that
' two-move swap throws, PRESET_RESTORE_LIVE_OPTIONS moves the parked file back so Config is not
' left without an Options.lua. Both methods read SELECTED_SAVEGPATH, so it must hold the base
' folder before PRESET_ON runs.
Imports System.Threading
Imports System.IO
Imports System.Net.WebClient
Imports System.Management
Imports Newtonsoft.Json
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Each preset gets its own separate If, not an ElseIf chain, so the checks run in the order
    ''' Default, 01 to 05, then VR. Every checked item is processed in turn. The Default item only
    ''' logs a line and moves no files. Each non-default block follows the same steps: check the
    ''' preset file, archive the old parked copy, swap, and on a missing preset fall back to Default
    ''' in the menu.
    ''' </summary>
    Private Sub PRESET_ON()
        ' -= CHECK WHICH PRESET IS SELECTED =-
        If PRESETS_MENU_PRESET_DEF.Checked = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
        End If
        ' Preset #1 block. The blocks for #2 to #5 and VR below differ only in the menu item, the
        ' PresetNN folder name and the log text, so a change here must be repeated in each of
        ' them.
        If PRESETS_MENU_PRESET_01.Checked = True Then
            ' The swap is attempted only when the preset folder actually holds an Options.lua.
            ' Otherwise the Else branch logs the failure and switches the menu back to Default
            ' without touching any file.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua") Then
                ' The archive step has its own Try so that a failed rename only logs a warning and
                ' the swap below is still attempted.
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        ' Builds the archive name by replacing the single ".lua" in "Options.lua"
                        ' with an underscore, the current time in MMddyyyy_HHmmss form and ".lua".
                        ' The result has the pattern Options_MMddyyyy_HHmmss.lua. Two archives
                        ' made within the same second get the same name, so the second rename
                        ' throws and is caught below.
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        ' Rename here takes an old path and a new path in the same Default folder.
                        ' It clears Presets\Default\Options.lua so the first MoveFile in the next
                        ' Try has a free destination.
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    ' If the rename failed, Presets\Default\Options.lua is still there. MoveFile
                    ' is called without an overwrite flag, so the first move below then throws.
                    ' Config\Options.lua stays in place, and the restore call finds nothing to do.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #1" & " ( Name: " & PRESETS_MENU_PRESET_01.Text & ")")
                    ' First move: parks the live Config\Options.lua in Presets\Default. If Config
                    ' has no Options.lua, this throws before anything changes, and control goes to
                    ' the Catch.
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    ' Blocks the calling thread, and with it the form if this runs on the UI
                    ' thread, for one second between the two moves.
                    Thread.Sleep(1000)
                    ' Second move: the preset's file replaces the live one. Because it is a move
                    ' and not a copy, Preset01 no longer holds an Options.lua afterwards. A later
                    ' call with this preset then takes the Else branch unless the file is put back
                    ' in that folder.
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    ' If the first move succeeded and the second failed, Config holds no
                    ' Options.lua, so the live file parked in Presets\Default is moved back.
                    PRESET_RESTORE_LIVE_OPTIONS()
                    ' The restore call runs before these lines. So by the time "Using Default
                    ' Preset" is logged, the previously live file is back in Config wherever the
                    ' restore move succeeded.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset #1 File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                ' The preset file is missing, so no file operation happens. The three log lines
                ' report the error, the fallback and a hint about the folder setup.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #1")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                ' Unchecks this preset and checks Default so the menu shows the configuration that
                ' is actually live. Any later preset blocks in this call still run, because they
                ' test their own items.
                PRESETS_MENU_PRESET_01.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
        ' Preset #2: same sequence as Preset #1, using the Preset02 folder and
        ' PRESETS_MENU_PRESET_02.
        If PRESETS_MENU_PRESET_02.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua") Then
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #2" & " ( Name: " & PRESETS_MENU_PRESET_02.Text & ")")
                    ' Same parking move as for Preset #1. Presets\Default is shared by every
                    ' preset, so whichever swap ran last decides which earlier live file sits
                    ' there.
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    Thread.Sleep(1000)
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    PRESET_RESTORE_LIVE_OPTIONS()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset #2 File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #2")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                PRESETS_MENU_PRESET_02.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
        ' Preset #3: same sequence as Preset #1, using the Preset03 folder and
        ' PRESETS_MENU_PRESET_03.
        If PRESETS_MENU_PRESET_03.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua") Then
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #3" & " ( Name: " & PRESETS_MENU_PRESET_03.Text & ")")
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    Thread.Sleep(1000)
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    PRESET_RESTORE_LIVE_OPTIONS()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset #3 File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #3")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                PRESETS_MENU_PRESET_03.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
        ' Preset #4: same sequence as Preset #1, using the Preset04 folder and
        ' PRESETS_MENU_PRESET_04.
        If PRESETS_MENU_PRESET_04.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua") Then
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #4" & " ( Name: " & PRESETS_MENU_PRESET_04.Text & ")")
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    Thread.Sleep(1000)
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    PRESET_RESTORE_LIVE_OPTIONS()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset #4 File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #4")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                PRESETS_MENU_PRESET_04.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
        ' Preset #5: same sequence as Preset #1, using the Preset05 folder and
        ' PRESETS_MENU_PRESET_05.
        If PRESETS_MENU_PRESET_05.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua") Then
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #5" & " ( Name: " & PRESETS_MENU_PRESET_05.Text & ")")
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    Thread.Sleep(1000)
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    PRESET_RESTORE_LIVE_OPTIONS()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset #5 File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #5")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                PRESETS_MENU_PRESET_05.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
        ' VR preset: same sequence as Preset #1, using the PresetVR folder and
        ' PRESETS_MENU_PRESET_VR, which is checked last.
        If PRESETS_MENU_PRESET_VR.Checked = True Then
            ' The folder name here is PresetVR rather than a two-digit number, and it must match
            ' the directory name on disk exactly.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                Try
                    If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "An old Options.lua File still exists in path, Renaming.")

                        Dim NEW_LUAFILEARCH = "Options.lua"
                        NEW_LUAFILEARCH = NEW_LUAFILEARCH.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                        Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & NEW_LUAFILEARCH)
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Rename Old Default Options.lua")
                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset VR" & " ( Name: " & PRESETS_MENU_PRESET_VR.Text & ")")
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua")
                    Thread.Sleep(1000)
                    ' After this move Config holds the VR options, and the file that was live
                    ' before sits in Presets\Default until the next swap archives it.
                    My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua", SELECTED_SAVEGPATH & "\Config\" & "Options.lua")
                Catch ex As Exception
                    PRESET_RESTORE_LIVE_OPTIONS()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Preset VR File")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset VR")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
                PRESETS_MENU_PRESET_VR.Checked = False
                PRESETS_MENU_PRESET_DEF.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the live Options.lua parked in Presets\Default back into Config when a preset swap
    ''' stopped after the first move, so Config never stays without an Options.lua.
    ''' </summary>
    Private Sub PRESET_RESTORE_LIVE_OPTIONS()
        ' Both conditions are needed. A move is made only when Config lacks Options.lua and
        ' Presets\Default has one. This covers a failure of the second swap move. When the first
        ' move failed, Config still has its file and nothing happens. When the first move never
        ' had a file to move, Default may be empty and there is nothing to restore.
        If Not My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Options.lua") AndAlso My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
            Try
                ' Moves the parked file back to its original name in Config. The existence check
                ' above means the destination is free, so the non-overwriting MoveFile does not
                ' fail because of an existing target.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\" & "Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            Catch ex As Exception
                ' A failed restore is logged and not rethrown. The caller's Catch block then
                ' continues with its own error and fallback log lines even though Config may have
                ' no Options.lua.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Restore Options.lua from Presets\Default")
            End Try
        End If
    End Sub

End Class
