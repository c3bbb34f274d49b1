' Part of My.Settings (the store for the program's user settings), beside the generated Settings.Designer.vb.
' Under Mono, Save writes an empty value for every setting that still holds its default, and the next
' start then reads that empty value instead of the default (an empty name, a date of 1/1/0001). Handing
' each loaded value back to itself before the save marks it as changed, so Mono writes the value it holds.
Imports System.Configuration

Namespace My

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
