' Lets the user fill or clear one of twenty external-app launch order slots from a shared set of
' master values. The clear-slot click handler resets the master name, path and source to "Not
' Configured" and then hands off to EXTERNAL_APPS_SLOT_SELECT, which checks whether the master
' path exists as a directory or a file. Both branches of that check end in
' APPLY_EXTERNAL_APP_ORDER_SOURCE. It copies the master name and source into the slot named by
' EXTERNAL_APPS_ORDER_MASTER_SELECTION and rewrites that slot's menu item text. The apply step
' takes no arguments and reads only the master fields and the selection, so they must be set
' before it runs.
Imports System.ComponentModel
Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'EXTERNAL APPS SLOT STARTUP VARIABLES
    Public EXTERNAL_APPS_ORDER_MASTER_NAME
    ''' <summary>
    ''' Path that is tested for existence before applying. It is never copied into a slot itself;
    ''' the slot receives the source value instead.
    ''' </summary>
    Public EXTERNAL_APPS_ORDER_MASTER_PATH

    'NAME STORAGE

    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CLEARSLOT_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CLEAR_SLOT.Click

        ' Log line built from the date, time and user-category prefixes, written before the values
        ' are reset.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SELECTED SLOT CLEARED")

        'RESET MASTER SOURCE VARIABLES/PATHS
        EXTERNAL_APPS_ORDER_MASTER_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_MASTER_PATH = "Not Configured"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "Not Configured"

        ' The path now holds the placeholder text, so the existence check fails unless a file or
        ' folder with that name exists relative to the working directory. The else branch then
        ' resets the same values again. Either way, the selected slot ends up with "Not
        ' Configured" as its name and source.
        EXTERNAL_APPS_SLOT_SELECT()

    End Sub

    ''' <summary>
    ''' Validates the master path, then applies the master values to the selected slot on both
    ''' outcomes. An invalid path does not abort: name, path and source are replaced with the
    ''' placeholder first, so an unusable selection clears the slot instead of leaving its old
    ''' contents.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SLOT_SELECT()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Scanning For Slot Source Selection")

        ' Accepts either a folder or a file. Because Or is used, both existence checks run every
        ' time. Only the path is tested; the source value is applied as it stands.
        If My.Computer.FileSystem.DirectoryExists(EXTERNAL_APPS_ORDER_MASTER_PATH) = True Or My.Computer.FileSystem.FileExists(EXTERNAL_APPS_ORDER_MASTER_PATH) = True Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Slot Source Path Valid")
            APPLY_EXTERNAL_APP_ORDER_SOURCE()

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Slot Source Path Not Valid")

            'RESET MASTER SOURCE VARIABLES/PATHS
            EXTERNAL_APPS_ORDER_MASTER_NAME = "Not Configured"
            EXTERNAL_APPS_ORDER_MASTER_PATH = "Not Configured"
            EXTERNAL_APPS_ORDER_MASTER_SOURCE = "Not Configured"

            ' Called on failure too, so the selected slot's stored name, source and menu text are
            ' overwritten with the placeholder.
            APPLY_EXTERNAL_APP_ORDER_SOURCE()

        End If

    End Sub

    ''' <summary>
    ''' Maps the selection string to one of twenty sets of slot fields. Each match copies the name,
    ''' copies the source rather than the path, and rebuilds the menu text as a label line, a line
    ''' break, then the name. Example: with selection "SLOT07" and name "Editor",
    ''' EXTERNAL_APPS_ORDER_SLOT07_NAME becomes "Editor" and the SLOT07 menu item reads "LAUNCH
    ''' ORDER SLOT #07:" with "Editor" on the next line.
    ''' </summary>
    Private Sub APPLY_EXTERNAL_APP_ORDER_SOURCE()

        ' Matching is whole-string equality, so the selection must carry the two-digit number:
        ' "SLOT1" would match no branch. A selection that matches nothing, including an empty one,
        ' leaves every slot unchanged.
        If EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT01" Then

            'APPLY SLOT NAME
            EXTERNAL_APPS_ORDER_SLOT01_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME

            'APPLY SOURCE PATH
            EXTERNAL_APPS_ORDER_SLOT01 = EXTERNAL_APPS_ORDER_MASTER_SOURCE

            'APPLY NAME TO STRIP MENU DESCRIPTION
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01.Text = "LAUNCH ORDER SLOT #01:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT01_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT02" Then

            ' These are the same three steps as SLOT01. Each later branch differs only in its
            ' two-digit number, so a new slot needs its own branch with matching name and source
            ' fields, a menu item and a label.
            EXTERNAL_APPS_ORDER_SLOT02_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT02 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02.Text = "LAUNCH ORDER SLOT #02:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT02_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT03" Then

            EXTERNAL_APPS_ORDER_SLOT03_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT03 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03.Text = "LAUNCH ORDER SLOT #03:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT03_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT04" Then

            EXTERNAL_APPS_ORDER_SLOT04_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT04 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04.Text = "LAUNCH ORDER SLOT #04:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT04_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT05" Then

            EXTERNAL_APPS_ORDER_SLOT05_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT05 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05.Text = "LAUNCH ORDER SLOT #05:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT05_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT06" Then

            EXTERNAL_APPS_ORDER_SLOT06_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT06 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06.Text = "LAUNCH ORDER SLOT #06:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT06_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT07" Then

            EXTERNAL_APPS_ORDER_SLOT07_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT07 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07.Text = "LAUNCH ORDER SLOT #07:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT07_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT08" Then

            EXTERNAL_APPS_ORDER_SLOT08_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT08 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08.Text = "LAUNCH ORDER SLOT #08:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT08_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT09" Then

            EXTERNAL_APPS_ORDER_SLOT09_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT09 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09.Text = "LAUNCH ORDER SLOT #09:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT09_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT10" Then

            EXTERNAL_APPS_ORDER_SLOT10_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT10 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            ' Labels keep the two-digit form for every slot, so the menu text lines up from #01
            ' through #20.
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10.Text = "LAUNCH ORDER SLOT #10:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT10_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT11" Then

            EXTERNAL_APPS_ORDER_SLOT11_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT11 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11.Text = "LAUNCH ORDER SLOT #11:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT11_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT12" Then

            EXTERNAL_APPS_ORDER_SLOT12_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT12 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12.Text = "LAUNCH ORDER SLOT #12:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT12_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT13" Then

            EXTERNAL_APPS_ORDER_SLOT13_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT13 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13.Text = "LAUNCH ORDER SLOT #13:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT13_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT14" Then

            EXTERNAL_APPS_ORDER_SLOT14_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT14 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14.Text = "LAUNCH ORDER SLOT #14:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT14_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT15" Then

            EXTERNAL_APPS_ORDER_SLOT15_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT15 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15.Text = "LAUNCH ORDER SLOT #15:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT15_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT16" Then

            EXTERNAL_APPS_ORDER_SLOT16_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT16 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16.Text = "LAUNCH ORDER SLOT #16:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT16_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT17" Then

            EXTERNAL_APPS_ORDER_SLOT17_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT17 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17.Text = "LAUNCH ORDER SLOT #17:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT17_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT18" Then

            EXTERNAL_APPS_ORDER_SLOT18_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT18 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18.Text = "LAUNCH ORDER SLOT #18:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT18_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT19" Then

            EXTERNAL_APPS_ORDER_SLOT19_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT19 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19.Text = "LAUNCH ORDER SLOT #19:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT19_NAME

        ElseIf EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT20" Then

            EXTERNAL_APPS_ORDER_SLOT20_NAME = EXTERNAL_APPS_ORDER_MASTER_NAME
            EXTERNAL_APPS_ORDER_SLOT20 = EXTERNAL_APPS_ORDER_MASTER_SOURCE
            ' This is the last slot; the chain ends at twenty with no fallback branch.
            EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20.Text = "LAUNCH ORDER SLOT #20:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT20_NAME

        End If

    End Sub

End Class
