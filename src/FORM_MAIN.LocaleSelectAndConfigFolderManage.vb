' Maps the localization combo box to a locale code and name, and drives the build-management
' buttons that copy, back up and delete the "\Config\" folder of a chosen build. Every file
' handler first turns each combo selection into a base folder. It does this by comparing the
' selected text with SLOT1_BUILDNAME to SLOT6_BUILDNAME and taking the matching SLOTn_SGPATH, or
' the "\Backup\" folder under USER_PROFILE_APP_PATH for "ED Updater Utility". SourceSelect keeps
' the buttons enabled only when the selections they need are present. Each operation writes
' progress lines to HOME_LOG_TEXTBOX before and after its file-system call.
Imports System.ComponentModel.Design
Imports MetroSet_UI.Forms


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Base folders of the six build slots, paired by number with SLOTn_BUILDNAME; the handlers
    ''' below append "\Config\" to them, and nothing in this file assigns them.
    ''' </summary>
    Public SLOT1_SGPATH As String
    Public SLOT2_SGPATH As String
    Public SLOT3_SGPATH As String
    Public SLOT4_SGPATH As String
    Public SLOT5_SGPATH As String
    Public SLOT6_SGPATH As String

    'Localization Set
    Private Sub MetroSetComboBox_LOCALIZATIONS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedIndexChanged
        ' SelectedItem is an Object compared as a string, so Nothing matches "" and a cleared
        ' selection disables Apply. Any non-empty item enables it, even one that no check below
        ' recognizes, which leaves the previous labels in place.
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "NA"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Select A Localization"
            ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON.Enabled = False
        Else
            ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON.Enabled = True
        End If
        ' Separate If blocks rather than ElseIf, so every check runs; each needs the exact item
        ' text, including the " - " spacing. For example "DE - German" sets code "DE" and name
        ' "German Localization".
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "EN - English" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "EN"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "English Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "RU - Russian" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "RU"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Russian Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "CN - Chinese" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "CN"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Chinese Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "CS - Czech" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "CS"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Czech Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "DE - German" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "DE"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "German Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "ES - Spanish" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "ES"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Spanish Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "FR - French" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "FR"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "French Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "JP - Japanese" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "JP"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Japanese Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "KO - Korean" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "KO"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Korean Localization"
        End If
        If ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "PL - Polish" Then
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text = "PL"
            ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text = "Polish Localization"
        End If
    End Sub

    'BUILD MANAGEMENT
    Private Sub BUILD_MANAGEMENT_SOURCE_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedIndexChanged
        ' Both branches call SourceSelect, so any change to the source selection simply
        ' re-evaluates which buttons are enabled.
        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "" Then
            SourceSelect()
        Else
            SourceSelect()

        End If
    End Sub

    ''' <summary>
    ''' Tests the source combo, not the destination, but both branches call SourceSelect, which
    ''' reads both combos itself.
    ''' </summary>
    Private Sub BUILD_MANAGEMENT_DESTINATION_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedIndexChanged
        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "" Then
            SourceSelect()
        Else
            SourceSelect()

        End If
    End Sub

    ''' <summary>
    ''' Copy needs both a source and a destination, while backup and delete need only a source. For
    ''' example, source set and destination empty gives backup and delete enabled and copy disabled;
    ''' an empty source disables all three whatever the destination holds.
    ''' </summary>
    Private Sub SourceSelect()
        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "" Then
            BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Enabled = False
            BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Enabled = False
            BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Enabled = False

        Else
            BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Enabled = True
            BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Enabled = True
            If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = "" Then
                BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Enabled = False
            Else
                BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies the source build's Config folder into the destination build's Config folder.
    ''' </summary>
    Private Sub BUILD_MANAGEMENT_CONFIG_COPY_FOLDER_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Click

        ' Independent If checks with no Else, so the last match wins: if two slots carry the same
        ' build name, the higher-numbered slot's path is used. A selection matching nothing leaves
        ' the path as "".
        Dim sorcename As String = ""

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT1_BUILDNAME Then
            sorcename = SLOT1_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT2_BUILDNAME Then
            sorcename = SLOT2_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT3_BUILDNAME Then
            sorcename = SLOT3_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT4_BUILDNAME Then
            sorcename = SLOT4_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT5_BUILDNAME Then
            sorcename = SLOT5_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT6_BUILDNAME Then
            sorcename = SLOT6_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "ED Updater Utility" Then
            sorcename = USER_PROFILE_APP_PATH & "\Backup\"
        End If

        ' Destination is resolved by the same rules as the source, using the destination combo.
        Dim destinationname As String = ""

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT1_BUILDNAME Then
            destinationname = SLOT1_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT2_BUILDNAME Then
            destinationname = SLOT2_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT3_BUILDNAME Then
            destinationname = SLOT3_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT4_BUILDNAME Then
            destinationname = SLOT4_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT5_BUILDNAME Then
            destinationname = SLOT5_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT6_BUILDNAME Then
            destinationname = SLOT6_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = "ED Updater Utility" Then
            destinationname = USER_PROFILE_APP_PATH & "\Backup\"
        End If

        ' The three log lines are written before the copy, so if CopyDirectory throws, the log
        ' shows the start but no "Copy Complete".
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Source: " & BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem)
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Destination: " & BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem)

        ' Overwrite is True, so files with the same name in the destination Config are replaced.
        ' Files that exist only in the destination are left in place.
        My.Computer.FileSystem.CopyDirectory(sorcename & "\Config\", destinationname & "\Config\", True)
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copy Complete")

    End Sub

    ''' <summary>
    ''' Copies the source build's Config folder into a new timestamped folder. That folder goes
    ''' under the destination build if one is selected, otherwise under the source build itself.
    ''' </summary>
    Private Sub BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Click

        Dim sorcename As String = ""

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT1_BUILDNAME Then
            sorcename = SLOT1_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT2_BUILDNAME Then
            sorcename = SLOT2_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT3_BUILDNAME Then
            sorcename = SLOT3_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT4_BUILDNAME Then
            sorcename = SLOT4_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT5_BUILDNAME Then
            sorcename = SLOT5_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT6_BUILDNAME Then
            sorcename = SLOT6_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "ED Updater Utility" Then
            sorcename = USER_PROFILE_APP_PATH & "\Backup\"
        End If

        Dim destinationname As String = ""

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT1_BUILDNAME Then
            destinationname = SLOT1_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT2_BUILDNAME Then
            destinationname = SLOT2_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT3_BUILDNAME Then
            destinationname = SLOT3_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT4_BUILDNAME Then
            destinationname = SLOT4_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT5_BUILDNAME Then
            destinationname = SLOT5_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = SLOT6_BUILDNAME Then
            destinationname = SLOT6_SGPATH
        End If

        If BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = "ED Updater Utility" Then
            destinationname = USER_PROFILE_APP_PATH & "\Backup\"
        End If

        ' An empty destination means either no selection or one that matched nothing; in both
        ' cases the backup falls back to the source's own folder.
        If destinationname = "" Then
            destinationname = sorcename
        End If

        ' The folder name is produced by replacing "_BACKUP" in this template rather than by
        ' concatenation, so the leading and trailing backslashes stay in place.
        Dim fname As String = "\Config_BACKUP\"
        ' Inserts the source item text and a timestamp. For source item "Live" the result is
        ' "\Config_BACKUP_Live_" plus eight date digits, "_", four time digits, and "\". Minutes
        ' are the finest unit, so a second backup of the same source in the same minute reuses the
        ' folder and overwrites matching files. ToString needs a selected item, which the enabled
        ' state from SourceSelect implies.
        Dim updfname = fname.Replace("_BACKUP", "_BACKUP_" & BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem.ToString & "_" & DateTime.Now.ToString("MMddyyyy_HHmm"))

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up Config Files")
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating for Backup Folder")
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")

        ' The timestamped folder name carries its own leading backslash and is appended to the
        ' destination base.
        My.Computer.FileSystem.CopyDirectory(sorcename & "\Config\", destinationname & updfname, True)
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Config Files Backup Complete")

    End Sub

    ''' <summary>
    ''' Backs up the source build's Config folder inside the same build, then deletes the original
    ''' Config folder.
    ''' </summary>
    Private Sub BUILD_MANAGEMENT_CONFIG_DEL_FOLDER_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_CONFIG_DEL_FOLDER.Click
        Dim sorcename As String = ""

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT1_BUILDNAME Then
            sorcename = SLOT1_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT2_BUILDNAME Then
            sorcename = SLOT2_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT3_BUILDNAME Then
            sorcename = SLOT3_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT4_BUILDNAME Then
            sorcename = SLOT4_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT5_BUILDNAME Then
            sorcename = SLOT5_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = SLOT6_BUILDNAME Then
            sorcename = SLOT6_SGPATH
        End If

        If BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "ED Updater Utility" Then
            sorcename = USER_PROFILE_APP_PATH & "\Backup\"
        End If

        Dim fname As String = "\Config_BACKUP\"
        ' Unlike the backup handler, the build name is not part of this folder name; only the
        ' timestamp is, in the same MMddyyyy_HHmm form.
        Dim updfname = fname.Replace("_BACKUP", "_BACKUP_" & DateTime.Now.ToString("MMddyyyy_HHmm"))

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up Config Files")
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating for Backup Folder")
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")

        ' The copy runs before the delete, so if the copy throws, the handler stops and the Config
        ' folder is not removed.
        My.Computer.FileSystem.CopyDirectory(sorcename & "\Config\", sorcename & updfname, True)

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Config Files Backup Complete")

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting Config Folder")
        ' DeleteAllContents removes every file and subfolder under Config along with the folder
        ' itself; the only copy left is the timestamped backup made just above.
        My.Computer.FileSystem.DeleteDirectory(sorcename & "\Config\", FileIO.DeleteDirectoryOption.DeleteAllContents)
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting Config Complete")

    End Sub

    ''' <summary>
    ''' The updater settings button does nothing itself and passes the click on to
    ''' LAUNCHUPDATERSETTINGS.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON.Click
        LAUNCHUPDATERSETTINGS()
    End Sub

End Class
