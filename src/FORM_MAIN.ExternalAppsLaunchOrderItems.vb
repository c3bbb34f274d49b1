' Lets the user assign items to twenty numbered launch-order slots on the main form. Each item
' button's Click handler writes a log line and stages the chosen item in three shared form fields:
' display name, file path and a source tag. It then hands off to EXTERNAL_APPS_SLOT_SELECT, so all
' three fields must be set before that call. Built-in items take their path from
' SELECTED_BUILDPATH, while the five custom items use the name and path configured for them. A
' separate Click handler resets every slot's stored value and name to "Not Configured" and redraws
' the twenty slot labels.
Imports System.Data.Common
Imports System.Deployment.Application
Imports System.IO.Compression
Imports System.Xml.Serialization
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Security.Permissions
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports MetroSet_UI
Imports MetroSet_UI.Design
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports <xmlns:ns="ModuleManager.xsd">
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Despite the MouseHover name, the Handles clause wires this to the clear-slots button's Click
    ''' event. It resets two parallel sets of twenty fields, the per-slot stored value and the
    ''' per-slot display name, and then rebuilds every slot label from the names, so the on-screen
    ''' slots match the reset state at once. Adding a slot would need a field in each set plus a
    ''' label line here.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_SETTINGS_CLEAR_SLOTS_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_SETTINGS_CLEAR_SLOTS.Click
        ' "Not Configured" is the marker this method writes into an emptied slot, so any
        ' comparison against it elsewhere has to use exactly this text.
        EXTERNAL_APPS_ORDER_SLOT01 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT02 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT03 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT04 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT05 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT06 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT07 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT08 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT09 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT10 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT11 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT12 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT13 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT14 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT15 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT16 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT17 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT18 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT19 = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT20 = "Not Configured"
        ' The display names get the same marker as the stored values above, which keeps a slot's
        ' name and value in step after a reset.
        EXTERNAL_APPS_ORDER_SLOT01_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT02_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT03_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT04_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT05_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT06_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT07_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT08_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT09_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT10_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT11_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT12_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT13_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT14_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT15_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT16_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT17_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT18_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT19_NAME = "Not Configured"
        EXTERNAL_APPS_ORDER_SLOT20_NAME = "Not Configured"
        ' Labels are rebuilt only after every name is reset, because each label reads its slot's
        ' name field. For example, slot 3's label becomes "LAUNCH ORDER SLOT #03:" on the first
        ' line and "Not Configured" on the second. Slot numbers are hard-coded two-digit text, so
        ' label text and field numbering must be kept aligned by hand.
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01.Text = "LAUNCH ORDER SLOT #01:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT01_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT02.Text = "LAUNCH ORDER SLOT #02:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT02_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT03.Text = "LAUNCH ORDER SLOT #03:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT03_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04.Text = "LAUNCH ORDER SLOT #04:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT04_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05.Text = "LAUNCH ORDER SLOT #05:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT05_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT06.Text = "LAUNCH ORDER SLOT #06:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT06_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT07.Text = "LAUNCH ORDER SLOT #07:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT07_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT08.Text = "LAUNCH ORDER SLOT #08:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT08_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT09.Text = "LAUNCH ORDER SLOT #09:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT09_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT10.Text = "LAUNCH ORDER SLOT #10:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT10_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT11.Text = "LAUNCH ORDER SLOT #11:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT11_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT12.Text = "LAUNCH ORDER SLOT #12:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT12_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT13.Text = "LAUNCH ORDER SLOT #13:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT13_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT14.Text = "LAUNCH ORDER SLOT #14:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT14_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT15.Text = "LAUNCH ORDER SLOT #15:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT15_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT16.Text = "LAUNCH ORDER SLOT #16:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT16_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT17.Text = "LAUNCH ORDER SLOT #17:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT17_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT18.Text = "LAUNCH ORDER SLOT #18:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT18_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT19.Text = "LAUNCH ORDER SLOT #19:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT19_NAME
        EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT20.Text = "LAUNCH ORDER SLOT #20:" & Environment.NewLine & EXTERNAL_APPS_ORDER_SLOT20_NAME
    End Sub

    ''' <summary>
    ''' Each built-in item handler follows the same staging pattern. The display name is fixed text,
    ''' the path is whatever SELECTED_BUILDPATH holds at the moment of the click, and the source tag
    ''' is a fixed identifier.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_SIMULATOR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_SIMULATOR.Click
        ' The newline is written before the entry rather than after it, so each entry starts on
        ' its own line and the text box never ends with an empty line. No separators are added
        ' between the date, time, category and message parts here.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SIMULATOR SELECTED")
        ' The display name and the source tag set below are separate values. Here they differ
        ' completely: the name is "SELECTED SIMULATOR BUILD" and the tag is "SIMULATOR".
        EXTERNAL_APPS_ORDER_MASTER_NAME = "SELECTED SIMULATOR BUILD"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "SIMULATOR"
        ' This is called last, after all three staging fields are written, so they already hold
        ' this item's values rather than the previous selection's when it runs.
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub
    ''' <summary>
    ''' For this item and most other built-in items, the source tag is the display name with its
    ''' spaces removed. The simulator entry above and two others below do not follow that pattern.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_OCULUS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_OCULUS.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "OCULUS VR SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "OCULUS VR"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "OCULUSVR"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Only the logged text, display name and source tag differ from the neighbouring handlers. The
    ''' path is again SELECTED_BUILDPATH.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_STEAM_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_STEAM.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "STEAM VR SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "STEAM VR"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "STEAMVR"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' This tag is a shortened form rather than the display name with spaces removed, so tags
    ''' cannot be derived from names.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_OPENXR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_OPENXR_TOOLKIT.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "OPEN XR TOOLKIT SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "OPEN XR TOOLKIT"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "OPENXR"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' The tag joins the two words of the display name into one.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_OPENCOMPOSITE_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_OPEN_COMPOSITE.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "OPEN COMPOSITE SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "OPEN COMPOSITE"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "OPENCOMPOSITE"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Same staging pattern. The tag is the display name with its one space removed.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_TRACKIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_TRACKIR.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "TRACK IR SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "TRACK IR"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "TRACKIR"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Same staging pattern. The tag is the display name with its one space removed.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_TEAMSPEAK_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_TEAMSPEAK.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "TEAM SPEAK SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "TEAM SPEAK"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "TEAMSPEAK"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' This is another tag that shortens the display name instead of just dropping its spaces: the
    ''' last word of the name is left out.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_SRS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_SRS.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SIMPLE RADIO STANDALONE SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "SIMPLE RADIO STANDALONE"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "SIMPLERADIO"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' The method name spells the item differently from the control named in its Handles clause.
    ''' Only the Handles clause decides which button fires this handler.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_TRACVIEW_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_TACVIEW.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "TACVIEW SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "TACVIEW"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "TACVIEW"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' The client and server entries both take SELECTED_BUILDPATH as their path, so their distinct
    ''' tags and names are all that tells them apart.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_CLIENT_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_CLIENT.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "OLYMPUS CLIENT SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "OLYMPUS CLIENT"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "OLYMPUSCLIENT"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' The server counterpart of the handler above, with its own name and tag.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_SERVER_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_OLYMPUS_SERVER.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "OLYMPUS SERVER SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "OLYMPUS SERVER"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "OLYMPUSSERVER"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' This is the last of the twelve built-in handlers. All twelve stage the same
    ''' SELECTED_BUILDPATH value, so the name and tag are the only per-item data they pass on.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_WEBVIEWER_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_WEBVIEWER.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "DCS WEBVIEWER SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = "DCS WEBVIEWER"
        EXTERNAL_APPS_ORDER_MASTER_PATH = SELECTED_BUILDPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "DCSWEBVIEWER"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Custom handlers take both the display name and the path from the custom entry's own
    ''' configured fields. The log message is built from that name followed by " SELECTED".
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM01_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM01.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & EXTERNAL_APPS_CUS_01_APPNAME & " SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = EXTERNAL_APPS_CUS_01_APPNAME
        EXTERNAL_APPS_ORDER_MASTER_PATH = EXTERNAL_APPS_CUS_01_FILEPATH
        ' The tag is fixed text numbered after the custom entry, so it stays the same even if the
        ' user renames the entry. New custom entries should keep tag numbers aligned with field
        ' numbers.
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "CUSTOM01"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Same as custom entry 01, but it reads the 02 name and path fields and tags the item
    ''' "CUSTOM02".
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM02_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM02.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & EXTERNAL_APPS_CUS_02_APPNAME & " SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = EXTERNAL_APPS_CUS_02_APPNAME
        EXTERNAL_APPS_ORDER_MASTER_PATH = EXTERNAL_APPS_CUS_02_FILEPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "CUSTOM02"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Same pattern as the other custom entries, using the 03 name and path fields and the
    ''' "CUSTOM03" tag.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM03_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM03.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & EXTERNAL_APPS_CUS_03_APPNAME & " SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = EXTERNAL_APPS_CUS_03_APPNAME
        EXTERNAL_APPS_ORDER_MASTER_PATH = EXTERNAL_APPS_CUS_03_FILEPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "CUSTOM03"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' Same pattern as the other custom entries, using the 04 name and path fields and the
    ''' "CUSTOM04" tag.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM04_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM04.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & EXTERNAL_APPS_CUS_04_APPNAME & " SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = EXTERNAL_APPS_CUS_04_APPNAME
        EXTERNAL_APPS_ORDER_MASTER_PATH = EXTERNAL_APPS_CUS_04_FILEPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "CUSTOM04"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

    ''' <summary>
    ''' The last custom entry. It stages the 05 name and path fields with the "CUSTOM05" tag before
    ''' handing off to EXTERNAL_APPS_SLOT_SELECT like every other handler here.
    ''' </summary>
    Private Sub EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM05_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM05.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & EXTERNAL_APPS_CUS_05_APPNAME & " SELECTED")
        EXTERNAL_APPS_ORDER_MASTER_NAME = EXTERNAL_APPS_CUS_05_APPNAME
        EXTERNAL_APPS_ORDER_MASTER_PATH = EXTERNAL_APPS_CUS_05_FILEPATH
        EXTERNAL_APPS_ORDER_MASTER_SOURCE = "CUSTOM05"
        EXTERNAL_APPS_SLOT_SELECT()
    End Sub

End Class
