' Switches the active Options.lua under SELECTED_SAVEGPATH\Config among preset folders and shows
' the chosen preset in the UI. PRESET_NAMES copies the caption of the first checked preset menu
' item onto the presets button. PRESET_ON logs the choice and swaps the files. A swap parks the
' live Config\Options.lua in Presets\Default, after setting aside any copy parked there earlier
' under a time-stamped name, and then moves the chosen preset's file into Config. PRESET_ON can
' uncheck a preset item whose file is missing, which changes what PRESET_NAMES reports if it is
' called afterwards.
Imports System.Threading


Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The checks run in the order Default, VR, 01 to 04 and stop at the first checked item. If
    ''' several items are checked, the earliest in that order names the button. If none is checked,
    ''' the button text is left as it was.
    ''' </summary>
    Private Sub PRESET_NAMES()

        If PRESET_DF_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_DF_MenuItem.Text
        ElseIf PRESET_VR_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_VR_MenuItem.Text
        ElseIf PRESET_01_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_01_MenuItem.Text
        ElseIf PRESET_02_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_02_MenuItem.Text
        ElseIf PRESET_03_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_03_MenuItem.Text
        ElseIf PRESET_04_MenuItem.Checked Then
            Button_PRESETS.Text = PRESET_04_MenuItem.Text
        End If

    End Sub

    ''' <summary>
    ''' Each preset has its own If rather than an ElseIf chain, so every checked item is handled in
    ''' turn: 01, 02, 03, 04, then VR. For example, with 01 and 03 both checked, the 03 swap parks
    ''' the file that 01 has just made live, and 03's file ends up in Config. The Default item only
    ''' writes a log line and moves no file.
    ''' </summary>
    Private Sub PRESET_ON()

        If _
            PRESET_DF_MenuItem.Checked Then TextBox_LOG_NEWUI.AppendText( _
                Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
        If _
            PRESET_01_MenuItem.Checked Then
            If _
                My.Computer.FileSystem.FileExists( _
                    SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua") Then
                ' Each log entry starts on a new line and joins the date, the time, a category
                ' prefix and the message. Here the menu item's caption is added as the preset's
                ' name.
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #1" & " ( Name: " &
                    PRESET_01_MenuItem.Text &
                    ")")
                ' The live file must leave Config before a preset can take its name, so this move
                ' has to come first. MoveFile here has no overwrite flag, so a Default\Options.lua
                ' left by an earlier swap is first renamed aside with a date stamp and kept.
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                    ' The stamp is month, day, four-digit year, an underscore, then 24-hour hours,
                    ' minutes and seconds. This keeps every file parked by an earlier swap instead
                    ' of losing it.
                    Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua",
                           SELECTED_SAVEGPATH & "\Config\Presets\Default\Options_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                End If
                ' Config\Options.lua must exist at this point. MoveFile throws when the source is
                ' missing, and nothing in this method catches the exception, so the preset is
                ' never moved in.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua")
                ' Blocks the calling thread for one second between the two moves, so each
                ' successful swap adds that second to the call.
                Thread.Sleep(1000)
                ' The preset file is moved, not copied, so after a successful load
                ' Preset01\Options.lua is gone from its folder. Choosing this preset again falls
                ' to the Else branch unless other code puts that file back.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Options.lua")
            Else
                ' The failure writes three entries in a row: an error, an info line naming the
                ' fallback, and a warning about the folder settings.
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #1")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")

                ' Clears this preset's check so later reads of the menu no longer see it as
                ' selected.
                PRESET_01_MenuItem.Checked = False
                ' Only the tray menu's Default item is checked here; PRESET_DF_MenuItem itself is
                ' not touched.
                SYSTRAY_PRESET_DF_MenuItem.Checked = True
            End If
        End If

        ' Same sequence as Preset #1, using the Preset02 folder and menu item.
        If _
            PRESET_02_MenuItem.Checked Then
            If _
                My.Computer.FileSystem.FileExists( _
                    SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #2" & " ( Name: " &
                    PRESET_02_MenuItem.Text &
                    ")")
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                    Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua",
                           SELECTED_SAVEGPATH & "\Config\Presets\Default\Options_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                End If
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua")
                Thread.Sleep(1000)
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Options.lua")
            Else
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #2")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")

                PRESET_02_MenuItem.Checked = False
                SYSTRAY_PRESET_DF_MenuItem.Checked = True
            End If
        End If

        ' Same sequence as Preset #1, using the Preset03 folder and menu item.
        If _
            PRESET_03_MenuItem.Checked Then
            If _
                My.Computer.FileSystem.FileExists( _
                    SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #3" & " ( Name: " &
                    PRESET_03_MenuItem.Text &
                    ")")
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                    Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua",
                           SELECTED_SAVEGPATH & "\Config\Presets\Default\Options_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                End If
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua")
                Thread.Sleep(1000)
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Options.lua")
            Else
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #3")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")

                PRESET_03_MenuItem.Checked = False
                SYSTRAY_PRESET_DF_MenuItem.Checked = True
            End If
        End If

        ' Same sequence as Preset #1, using the Preset04 folder and menu item.
        If _
            PRESET_04_MenuItem.Checked Then
            If _
                My.Computer.FileSystem.FileExists( _
                    SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset #4" & " ( Name: " &
                    PRESET_04_MenuItem.Text &
                    ")")
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                    Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua",
                           SELECTED_SAVEGPATH & "\Config\Presets\Default\Options_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                End If
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua")
                Thread.Sleep(1000)
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Options.lua")
            Else
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset #4")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")

                PRESET_04_MenuItem.Checked = False
                SYSTRAY_PRESET_DF_MenuItem.Checked = True
            End If
        End If

        ' VR uses the same swap with the PresetVR folder and runs last. If it is checked along
        ' with a numbered preset, the VR file is the one left live in Config.
        If _
            PRESET_VR_MenuItem.Checked Then
            If _
                My.Computer.FileSystem.FileExists( _
                    SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset from Preset VR" & " ( Name: " &
                    PRESET_VR_MenuItem.Text &
                    ")")
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                    Rename(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua",
                           SELECTED_SAVEGPATH & "\Config\Presets\Default\Options_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                End If
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua")
                Thread.Sleep(1000)
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua",
                                                SELECTED_SAVEGPATH & "\Config\Options.lua")
            Else
                ' This failure branch only writes the three log lines and leaves the menu check
                ' states as they are.
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Cannot Use Preset VR")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Using Default Preset")
                TextBox_LOG_NEWUI.AppendText(
                    Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Please Check Folder Settings")
            End If
        End If

    End Sub

End Class
