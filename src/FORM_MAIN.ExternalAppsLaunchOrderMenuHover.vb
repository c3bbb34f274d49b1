' Builds and opens a menu for ordering up to twenty external apps launched with the sim, and
' tracks which slot the pointer is over. The state lives in untyped public fields on the form:
' twenty slot values, twenty display names, and a selection/source pair. Clicking the settings
' button fills unset slot values with "Not Configured", writes every caption from the display
' names, and shows the menu beside the button. Each slot's MouseHover handler stores its slot key
' and slot value in the selection/source pair, then calls MASTER_EXTERNAL_APP_SLOT_CHECK. A
' separate click handler flips the checked state of the enable item.
Imports System.Management
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '//DECLARE VARIABLES
    Public EXTERNAL_APPS_ORDER_MASTER_SELECTION
    ''' <summary>
    ''' Together with the selection field above, this holds the hover context. The selection is a
    ''' fixed slot key such as "SLOT07", and the source is the value that slot held at hover time.
    ''' Both are overwritten on every hover, and reassigning a slot field later does not change what
    ''' the source already holds.
    ''' </summary>
    Public EXTERNAL_APPS_ORDER_MASTER_SOURCE
    ''' <summary>
    ''' Twenty slot values, one per launch-order position. They are declared without a type, so they
    ''' are held as Object. Nothing means the slot has never been set, and opening the menu through
    ''' the settings button replaces it with the text "Not Configured".
    ''' </summary>
    Public EXTERNAL_APPS_ORDER_SLOT01
    Public EXTERNAL_APPS_ORDER_SLOT02
    Public EXTERNAL_APPS_ORDER_SLOT03
    Public EXTERNAL_APPS_ORDER_SLOT04
    Public EXTERNAL_APPS_ORDER_SLOT05
    Public EXTERNAL_APPS_ORDER_SLOT06
    Public EXTERNAL_APPS_ORDER_SLOT07
    Public EXTERNAL_APPS_ORDER_SLOT08
    Public EXTERNAL_APPS_ORDER_SLOT09
    Public EXTERNAL_APPS_ORDER_SLOT10
    Public EXTERNAL_APPS_ORDER_SLOT11
    Public EXTERNAL_APPS_ORDER_SLOT12
    Public EXTERNAL_APPS_ORDER_SLOT13
    Public EXTERNAL_APPS_ORDER_SLOT14
    Public EXTERNAL_APPS_ORDER_SLOT15
    Public EXTERNAL_APPS_ORDER_SLOT16
    Public EXTERNAL_APPS_ORDER_SLOT17
    Public EXTERNAL_APPS_ORDER_SLOT18
    Public EXTERNAL_APPS_ORDER_SLOT19
    Public EXTERNAL_APPS_ORDER_SLOT20
    ''' <summary>
    ''' Display names are kept apart from the slot values above. The menu captions read these names,
    ''' while hovering passes the slot value instead, so the two can differ.
    ''' </summary>
    Public EXTERNAL_APPS_ORDER_SLOT01_NAME
    Public EXTERNAL_APPS_ORDER_SLOT02_NAME
    Public EXTERNAL_APPS_ORDER_SLOT03_NAME
    Public EXTERNAL_APPS_ORDER_SLOT04_NAME
    Public EXTERNAL_APPS_ORDER_SLOT05_NAME
    Public EXTERNAL_APPS_ORDER_SLOT06_NAME
    Public EXTERNAL_APPS_ORDER_SLOT07_NAME
    Public EXTERNAL_APPS_ORDER_SLOT08_NAME
    Public EXTERNAL_APPS_ORDER_SLOT09_NAME
    Public EXTERNAL_APPS_ORDER_SLOT10_NAME
    Public EXTERNAL_APPS_ORDER_SLOT11_NAME
    Public EXTERNAL_APPS_ORDER_SLOT12_NAME
    Public EXTERNAL_APPS_ORDER_SLOT13_NAME
    Public EXTERNAL_APPS_ORDER_SLOT14_NAME
    Public EXTERNAL_APPS_ORDER_SLOT15_NAME
    Public EXTERNAL_APPS_ORDER_SLOT16_NAME
    Public EXTERNAL_APPS_ORDER_SLOT17_NAME
    Public EXTERNAL_APPS_ORDER_SLOT18_NAME
    Public EXTERNAL_APPS_ORDER_SLOT19_NAME
    Public EXTERNAL_APPS_ORDER_SLOT20_NAME

    '//DECLARE FUNCTIONS
    Private Sub SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON_Click(Sender As Object, E As EventArgs) Handles SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON.Click

        ' Only slot 01 also defaults its name. For slots 02 to 20 an unset name stays Nothing, and
        ' because & turns Nothing into an empty string, such a caption is just the "LAUNCH ORDER
        ' SLOT #NN:" line followed by an empty line. The name is also left alone whenever the slot
        ' value is already set, even if the name itself is not.
        If EXTERNAL_APPS_ORDER_SLOT01 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT01 = "Not Configured"
            EXTERNAL_APPS_ORDER_SLOT01_NAME = "Not Configured"
        End If

        ' Defaulting tests Is Nothing, so a slot holding an empty string or any other value is
        ' kept as it is. Clicking the button again skips slots that were already defaulted.
        If EXTERNAL_APPS_ORDER_SLOT02 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT02 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT03 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT03 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT04 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT04 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT05 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT05 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT06 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT06 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT07 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT07 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT08 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT08 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT09 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT09 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT10 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT10 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT11 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT11 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT12 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT12 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT13 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT13 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT14 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT14 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT15 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT15 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT16 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT16 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT17 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT17 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT18 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT18 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT19 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT19 = "Not Configured"
        End If

        If EXTERNAL_APPS_ORDER_SLOT20 Is Nothing Then
            EXTERNAL_APPS_ORDER_SLOT20 = "Not Configured"
        End If

        ' The fixed captions end with a line break, so each item has a second line like the slot
        ' items below.
        EXTERNAL_APPS_LAUNCH_SETTINGS_HEADER.Text = "Sim and External Apps Launch Order Menu" + Environment.NewLine
        EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Text = "Launch External Apps with Sim Launch" + Environment.NewLine
        EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME.Text = "External Apps Launch Delay in MS." + Environment.NewLine
        ' Each slot caption is the header joined to a line break with +, then the name appended
        ' with &. Because + binds tighter than &, the header and break are joined first. For
        ' example, slot 01 left unset gives "LAUNCH ORDER SLOT #01:" on one line and "Not
        ' Configured" on the next.
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01.Text = "LAUNCH ORDER SLOT #01:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT01_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02.Text = "LAUNCH ORDER SLOT #02:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT02_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03.Text = "LAUNCH ORDER SLOT #03:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT03_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04.Text = "LAUNCH ORDER SLOT #04:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT04_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05.Text = "LAUNCH ORDER SLOT #05:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT05_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06.Text = "LAUNCH ORDER SLOT #06:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT06_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07.Text = "LAUNCH ORDER SLOT #07:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT07_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08.Text = "LAUNCH ORDER SLOT #08:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT08_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09.Text = "LAUNCH ORDER SLOT #09:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT09_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10.Text = "LAUNCH ORDER SLOT #10:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT10_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11.Text = "LAUNCH ORDER SLOT #11:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT11_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12.Text = "LAUNCH ORDER SLOT #12:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT12_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13.Text = "LAUNCH ORDER SLOT #13:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT13_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14.Text = "LAUNCH ORDER SLOT #14:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT14_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15.Text = "LAUNCH ORDER SLOT #15:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT15_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16.Text = "LAUNCH ORDER SLOT #16:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT16_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17.Text = "LAUNCH ORDER SLOT #17:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT17_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18.Text = "LAUNCH ORDER SLOT #18:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT18_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19.Text = "LAUNCH ORDER SLOT #19:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT19_NAME
        ' The twenty captions are written in slot order. Adding a slot therefore needs a new
        ' value/name field pair, a new default check above, a new caption line here and a new
        ' hover handler below.
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20.Text = "LAUNCH ORDER SLOT #20:" + Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT20_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_CLEAR_SLOTS.Text = "Reset / Clear Slots" + Environment.NewLine

        ' The menu is opened and closed at once, so the first call leaves nothing visible. The
        ' final Show places the menu at (10, 10) in the button's client coordinates, near its
        ' top-left corner.
        Call EXTERNAL_APPS_LAUNCH_SETTINGS.Show()
        Call EXTERNAL_APPS_LAUNCH_SETTINGS.Hide()
        Call EXTERNAL_APPS_LAUNCH_SETTINGS.Show(SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON, New Point(10, 10))

    End Sub

    ''' <summary>
    ''' Flips the enable item's checked state on each click. Nothing here copies that state into a
    ''' field, so the item's Checked property is the only place it is held in this code.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE_Click(Sender As Object, E As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Click

        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = False Then
            EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True
        Else
            EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Hovering a slot item records which slot is under the pointer. Both shared fields are set
    ''' before MASTER_EXTERNAL_APP_SLOT_CHECK is called with no arguments, so the selection can only
    ''' reach the check through these fields. Calling it first would leave the fields describing the
    ''' previously hovered slot.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT01"
        ' The slot value is passed here, not the display name. If the menu was opened through the
        ' settings button, the slot has already been defaulted, so this holds either a set value
        ' or "Not Configured".
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT01
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    ''' <summary>
    ''' Follows the same pattern as slot 01, with the key "SLOT02". The key string and the slot
    ''' field must name the same number, because nothing checks that they match.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT02"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT02
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT03"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT03
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT04"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT04
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT05"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT05
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT06"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT06
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT07"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT07
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT08"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT08
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT09"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT09
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    ''' <summary>
    ''' Keys are zero-padded two-digit strings, so slot 10 is "SLOT10" and slot 7 is "SLOT07",
    ''' matching the field suffixes.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT10"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT10
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT11"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT11
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT12"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT12
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT13"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT13
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT14"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT14
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT15"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT15
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT16"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT16
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT17"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT17
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT18"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT18
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT19"
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT19
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    ''' <summary>
    ''' This is the last handler. In this file each of the twenty slot items has exactly one hover
    ''' handler, and all of them call the same check.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20_MouseHover(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20.MouseHover

        EXTERNAL_APPS_ORDER_MASTER_SELECTION = "SLOT20"
        ' For slot 20 the source is the twentieth value field, the last one the settings button
        ' defaults.
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = EXTERNAL_APPS_ORDER_SLOT20
        Call MASTER_EXTERNAL_APP_SLOT_CHECK()

    End Sub

    '//DECLARE OBJECTS

End Class
