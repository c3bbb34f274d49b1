' Turns combo-box choices into shared license, video-language and training-path strings, and
' launches an external updater process that installs or uninstalls the currently chosen module.
' The three selection handlers only assign form-level fields and log the choice. MODULE_INSTALL
' first optionally rewrites dcs_local_source.txt in the build folder. Both MODULE_INSTALL and
' MODULE_UNINSTALL then start SELECTED_UPDATER with the action word followed by ModuleID, start
' Timer_UPDATER and optionally show a balloon tip. Every log line is built as a new line, then
' CUR_DATE, TIME, a category string and the message.
Imports System.IO
Imports MetroSet_UI.Forms
Imports System.Management
Imports Newtonsoft.Json
Imports System.Windows

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Maps the chosen KA-50 label to an argument string that starts with a space, so it can be
    ''' joined straight onto other text. For example, "Russian Upgrade License" yields "
    ''' KA-50bs1_ru". The labels differ, so at most one of these separate If blocks matches, and a
    ''' label not listed leaves KA50_LICENSE as it was.
    ''' </summary>
    Private Sub MetroSetComboBox_KA50_License_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_KA50_License.SelectedIndexChanged
        If MetroSetComboBox_KA50_License.SelectedItem = "English License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "KA-50 License Set to English")
            KA50_LICENSE = " KA-50"
        End If
        If MetroSetComboBox_KA50_License.SelectedItem = "Russian License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "KA-50 License Set to Russian")
            KA50_LICENSE = " KA-50_ru"
        End If
        If MetroSetComboBox_KA50_License.SelectedItem = "English Upgrade License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "KA-50 License Set to English Upgrade")
            KA50_LICENSE = " KA-50bs1"
        End If
        If MetroSetComboBox_KA50_License.SelectedItem = "Russian Upgrade License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "KA-50 License Set to Russian Upgrade")
            KA50_LICENSE = " KA-50bs1_ru"
        End If
        ' An empty selection falls back to the same value and log text as "English License".
        If MetroSetComboBox_KA50_License.SelectedItem = "" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "KA-50 License Set to English")
            KA50_LICENSE = " KA-50"
        End If

    End Sub

    ''' <summary>
    ''' Only two labels are handled here and there is no empty-selection fallback, so any other
    ''' selection keeps the previous A10C_LICENSE.
    ''' </summary>
    Private Sub MetroSetComboBox_A10C_License_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_A10C_License.SelectedIndexChanged
        If MetroSetComboBox_A10C_License.SelectedItem = "English License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "A-10C License Set to English")
            A10C_LICENSE = " A-10C"
        End If
        If MetroSetComboBox_A10C_License.SelectedItem = "Russian License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "A-10C License Set to Russian")
            A10C_LICENSE = " A-10C_ru"
        End If
    End Sub

    ''' <summary>
    ''' Sets the video argument strings and the training lessons.lua paths for all listed aircraft
    ''' in one step. This keeps them in the same language. The paths start with a backslash,
    ''' matching how SELECTED_BUILDPATH is joined to file names elsewhere in this file.
    ''' </summary>
    Private Sub ComboBox_Train_LANG_SelectedIndexCHanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_Train_LANG.SelectedIndexChanged
        If MetroSetComboBox_Train_LANG.SelectedItem = "English License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Video Language Set to English")
            A10A_VID_LANG = " A-10A_video_EN"
            A10A_TRAINING_DIR = ("\Mods\aircraft\A-10A\Missions\EN\Training\lessons.lua")
            F15C_VID_LANG = " F-15C_video_EN"
            F15C_TRAINING_DIR = ("\Mods\aircraft\F-15C\Missions\EN\Training\lessons.lua")
            FC3_VID_LANG = " FC3_video_EN"
            FC3_TRAINING_DIR = ("\Mods\aircraft\Flaming Cliffs\Missions\EN\Training\lessons.lua")
            KA50_VID_LANG = " KA-50_video_EN"
            KA50_TRAINING_DIR = ("\Mods\aircraft\Ka-50\Missions\EN\Training\lessons.lua")
            SU25A_VID_LANG = " SU-25A_video_EN"
            SU25A_TRAINING_DIR = ("\Mods\aircraft\Su-25A\Missions\EN\Training\lessons.lua")
            SU25T_VID_LANG = " SU-25T_video_EN"
            SU25T_TRAINING_DIR = ("\Mods\aircraft\Su-25T\Missions\EN\Training\lessons.lua")
            ' UH-1H gets only a training path and no video string.
            UH1H_TRAINING_DIR = ("\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua")
        End If
        If MetroSetComboBox_Train_LANG.SelectedItem = "Russian License" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Video Language Set to Russian")
            A10A_VID_LANG = " A-10A_video_RU"
            A10A_TRAINING_DIR = ("\Mods\Aircraft\A-10A\Missions\RU\Training\lessons.lua")
            F15C_VID_LANG = " F-15C_video_RU"
            F15C_TRAINING_DIR = ("\Mods\aircraft\F-15C\Missions\RU\Training\lessons.lua")
            FC3_VID_LANG = " FC3_video_RU"
            FC3_TRAINING_DIR = ("\Mods\aircraft\Flaming Cliffs\Missions\RU\Training\lessons.lua")
            KA50_VID_LANG = " KA-50_video_RU"
            KA50_TRAINING_DIR = ("\Mods\aircraft\Ka-50\Missions\RU\Training\lessons.lua")
            SU25A_VID_LANG = " SU-25A_video_RU"
            SU25A_TRAINING_DIR = ("\Mods\aircraft\Su-25A\Missions\RU\Training\lessons.lua")
            SU25T_VID_LANG = " SU-25T_video_RU"
            SU25T_TRAINING_DIR = ("\Mods\aircraft\Su-25T\Missions\RU\Training\lessons.lua")
            ' The UH-1H training path points at the EN folder under both language choices.
            UH1H_TRAINING_DIR = ("\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua")
        End If
        ' An empty selection repeats the English assignments, so the fields always receive a full
        ' set of values.
        If MetroSetComboBox_Train_LANG.SelectedItem = "" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Video Language Set to English")
            A10A_VID_LANG = " A-10A_video_EN"
            A10A_TRAINING_DIR = ("\Mods\aircraft\A-10A\Missions\EN\Training\lessons.lua")
            F15C_VID_LANG = " F-15C_video_EN"
            F15C_TRAINING_DIR = ("\Mods\aircraft\F-15C\Missions\EN\Training\lessons.lua")
            FC3_VID_LANG = " FC3_video_EN"
            FC3_TRAINING_DIR = ("\Mods\aircraft\Flaming Cliffs\Missions\EN\Training\lessons.lua")
            KA50_VID_LANG = " KA-50_video_EN"
            KA50_TRAINING_DIR = ("\Mods\aircraft\Ka-50\Missions\EN\Training\lessons.lua")
            SU25A_VID_LANG = " SU-25A_video_EN"
            SU25A_TRAINING_DIR = ("\Mods\aircraft\Su-25A\Missions\EN\Training\lessons.lua")
            SU25T_VID_LANG = " SU-25T_video_EN"
            SU25T_TRAINING_DIR = ("\Mods\aircraft\Su-25T\Missions\EN\Training\lessons.lua")
            UH1H_TRAINING_DIR = ("\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua")
        End If
    End Sub


    ''' <summary>
    ''' Relies on ModuleID, ModuleNAME, ModuleDEV, SELECTED_UPDATER and SELECTED_BUILDPATH being set
    ''' before the call. Nothing here checks them.
    ''' </summary>
    Private Sub MODULE_INSTALL()

        Try

            ' When the local-source switch is on, dcs_local_source.txt is made to hold exactly
            ' SELECTED_LOCAL_SOURCE. WriteAllText is called with append set to True, so the
            ' existing file is deleted first; without that step the new text would be added after
            ' the old contents.
            If MetroSetSwitch_LOCALSOURCE.Switched Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                    My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                Else
                    ' With no existing file, append mode simply creates it.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                End If
            End If
            ' This line is logged even when the switch is off and no file was touched.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")

        Catch ex As Exception

            ' A failure while deleting or writing only logs a warning, and the updater launch
            ' below still runs.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")

        End Try

        '' CALLING UPDATER
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Installing " & ModuleNAME)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim PROC As New Process
            PROC.StartInfo.UseShellExecute = True
            ' No space is inserted after "install", so ModuleID has to carry its own leading
            ' separator. For example, a ModuleID of " A-10C" gives the arguments "install A-10C".
            PROC.StartInfo.Arguments = "install" & ModuleID
            PROC.StartInfo.FileName = SELECTED_UPDATER
            ' The updater runs with the selected build's Bin folder as its working directory.
            PROC.StartInfo.WorkingDirectory = (SELECTED_BUILDPATH & "\Bin\")
            ' Start returns without waiting for the updater to finish. Dispose only releases this
            ' Process object and leaves the launched program running.
            PROC.Start()
            PROC.Dispose()
        Catch ex As Exception
            ' Any launch failure, such as a bad SELECTED_UPDATER path, is logged, and the method
            ' carries on.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Installing " & ModuleNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Updater Path")
        End Try

        ' The timer starts whether or not the launch above succeeded.
        Timer_UPDATER.Start()
        If MetroSetSwitch_NOTIFICATIONS.Switched Then
            ' The tip text reads the current build and preset captions from their buttons at the
            ' moment of the call.
            NotifyIcon1.BalloonTipText = "Installing Module:" & Environment.NewLine & ModuleNAME & Environment.NewLine & "Selected Build: " & (Button_BUILDS.Text) & Environment.NewLine & "Selected Preset: " & (Button_PRESETS.Text)
            NotifyIcon1.ShowBalloonTip(500)
        End If
        ' Focus goes back to the module tabs after each install request.
        Me.ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

    ''' <summary>
    ''' Mirrors MODULE_INSTALL without the local-source step. The argument is "uninstall" followed
    ''' directly by ModuleID, with the same spacing rule.
    ''' </summary>
    Private Sub MODULE_UNINSTALL()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Un-Installing " & ModuleNAME)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim PROC As New Process
            PROC.StartInfo.UseShellExecute = True
            PROC.StartInfo.Arguments = "uninstall" & ModuleID
            PROC.StartInfo.FileName = SELECTED_UPDATER
            PROC.StartInfo.WorkingDirectory = (SELECTED_BUILDPATH & "\Bin\")
            PROC.Start()
            ' As in MODULE_INSTALL, the updater is not awaited.
            PROC.Dispose()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Installing " & ModuleNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Check Updater Path")
        End Try


        ' Started unconditionally, the same as after an install request.
        Timer_UPDATER.Start()
        If MetroSetSwitch_NOTIFICATIONS.Switched Then
            ' The balloon text uses the install wording for this uninstall request too.
            NotifyIcon1.BalloonTipText = "Installing Module:" & Environment.NewLine & ModuleNAME & Environment.NewLine & "Selected Build: " & (Button_BUILDS.Text) & Environment.NewLine & "Selected Preset: " & (Button_PRESETS.Text)
            NotifyIcon1.ShowBalloonTip(500)
        End If
        Me.ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

End Class
