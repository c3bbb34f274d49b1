' Restores preset option slots under the selected install's Config folder, but only when the
' Default preset's Options.lua exists. Each empty slot, in order, takes the current
' Config\Options.lua by a move, and then a fresh copy of the default replaces it. The first empty
' slot receives the user's live options. Any later empty slot receives a default copy. For
' example, if only Preset01 and Preset03 are empty, Preset01 gets the live file, Preset03 gets a
' default copy, and Config\Options.lua ends as the default.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "INSTALL FUNCTIONS (MODS / SIM PRESETS)"
    ''' <summary>
    ''' Fills each preset slot that has no Options.lua, in the order 01 to 05 and then VR. The
    ''' default file is checked only once, before any slot.
    ''' </summary>
    Private Sub RESTORE_SIM_PRESETS()
        ' Without a default file nothing is moved, even if every slot is empty, so the live
        ' options are never left without a replacement.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua") Then
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset01\Options.lua") Then
                ' The current options are moved out first so that Config\Options.lua is free.
                ' MoveFile without overwrite throws if the destination exists, and it throws here
                ' if Config\Options.lua is missing.
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset01\Options.lua")
                ' CopyFile without overwrite needs the destination absent, which the move just
                ' before guarantees. If this copy throws, Config\Options.lua stays missing and
                ' later slots are not processed.
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset02\Options.lua") Then
                ' If Preset01 was filled in this run, the file moved here is the default copy from
                ' the step above, not the user's options.
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset02\Options.lua")
                ' Putting a default copy back after each move keeps a source file in place for the
                ' next empty slot's move.
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset03\Options.lua") Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset03\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset04\Options.lua") Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset04\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset05\Options.lua") Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset05\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\PresetVR\Options.lua") Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options\Presets\PresetVR\Options.lua")
                ' After the last empty slot is filled, Config\Options.lua is left as a copy of the
                ' default.
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                            SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If

        End If
    End Sub
#End Region

End Class
