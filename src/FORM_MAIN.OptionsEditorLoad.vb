Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Shows the scanned preset (GAME_OPTIONS_EDITOR_PRESETFILE) in the editor: the file text in
    ''' the first text box and each scanned value in its control, through the import's
    ''' PRESET_EDITOR_APPLY_VALUES. The state of the controls just after loading
    ''' is kept as each option's _OLD value, the baseline for the compare and the save, and as the
    ''' user's previous values. Run PRESET_EDITOR_SCAN first.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_PRESET()
        If Not My.Computer.FileSystem.FileExists(GAME_OPTIONS_EDITOR_PRESETFILE) Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Preset File Does Not Exist")
            GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR = False
            Exit Sub
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Loading Preset Settings to UI")
        OPTIONS_PRESET_EDITOR_BOX_A.Text = File.ReadAllText(GAME_OPTIONS_EDITOR_PRESETFILE)
        GAME_OPTIONS_EDITOR_SETTINGS_SUCCESS = 0
        GAME_OPTIONS_EDITOR_SETTINGS_FAIL = 0

        ' The scanned values go through the import's own conversions and version gates.
        For Each VALUE_FIELD In GetType(FORM_MAIN).GetFields()
            Dim IMPORT_FIELD = GetType(FORM_MAIN).GetField(VALUE_FIELD.Name & "_IMPORT")
            If VALUE_FIELD.Name.StartsWith("GAME_OPTIONS_EDITOR_") AndAlso IMPORT_FIELD IsNot Nothing Then
                IMPORT_FIELD.SetValue(Me, VALUE_FIELD.GetValue(Me))
            End If
        Next
        PRESET_EDITOR_APPLY_VALUES("Load", True)

        PRESET_EDITOR_BUILD_LOADING = True
        PRESET_EDITOR_BUILD_NEW_SETTINGS()
        PRESET_EDITOR_BUILD_LOADING = False
        GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR = True
        PRESET_EDITOR_LOAD_STATS()
        PRESET_EDITOR_SAVE_VALUES_USER()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Preset Settings Successfully Loaded")
        CALCULATE_RENDERING()
    End Sub

End Class
