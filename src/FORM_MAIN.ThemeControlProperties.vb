' Recolours the controls inside SetContainer from theme values held in form-level fields, and
' swaps the image on buttons that already show one. SET_THEME_GLOBAL_PROPERTIES handles each
' supported control type with its own block, then gives every theme menu entry fixed colours.
' SET_THEME_INSTALLED_ICON only replaces button images. Both routines only read SetContainer and
' the colour and icon fields, so these must be assigned before either routine is called. Only the
' direct children of SetContainer are visited; controls nested deeper keep their old look.
Imports System.ComponentModel
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Microsoft.Win32
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can attach to it; it is coloured below together
    ''' with the other theme menu entries.
    ''' </summary>
    Friend WithEvents THEMES_MENU_MASTERCHIEF117 As ToolStripMenuItem

    'GLOBAL VARIABLES FOR THEMING FUNCTIONS
    Dim SetContainer
    ''' <summary>
    ''' These fields have no type, so they hold Object and are read late-bound; nothing here assigns
    ''' them, so each must already hold a Color before the routines below copy it onto control
    ''' properties.
    ''' </summary>
    Dim THEME_CONTROL_SELECTED_COLOR
    Dim THEME_PROGRESS_BAR_COLOR
    Dim THEME_BUTTON_DISABLED_COLOR
    Dim THEME_CHECKBOX_MAIN_COLOR
    Dim THEME_CHECKBOX_CHECK_COLOR
    Dim THEME_SWITCH_SYMBOL_COLOR
    Dim THEME_SWITCH_BORDER_COLOR
    Dim THEME_SWITCH_OFF_COLOR
    Dim THEME_SWITCH_DISABLED_COLOR
    Dim THEME_TRACKBAR_VALUE_COLOR
    Dim THEME_TRACKBAR_BACKGROUND_COLOR
    Dim THEME_TRACKBAR_HANDLE_COLOR
    Dim THEME_TRACKBAR_DISABLED_COLOR
    ''' <summary>
    ''' Holds the image that SET_THEME_INSTALLED_ICON puts on buttons.
    ''' </summary>
    Dim THEME_ICON_INSTALLED

    'BEGIN THEMING FUNCTIONS

    'themes individual GUI controls which have an 'image' assigned
    Private Sub SET_THEME_INSTALLED_ICON()
        ' Buttons whose Image is Nothing are skipped, so the icon only replaces an image a button
        ' already shows and never adds one.
        For Each m As Control In SetContainer.Controls
            'change images for buttons which have an active image
            If TypeOf m Is Button AndAlso CType(m, Button).Image IsNot Nothing Then CType(m, Button).Image = THEME_ICON_INSTALLED
        Next
    End Sub

    'themes individual GUI controls
    Private Sub SET_THEME_GLOBAL_PROPERTIES()

        ' Each type test is a separate If rather than ElseIf, so a control that matched more than
        ' one tested type would receive every matching block in order.
        For Each m As Control In SetContainer.Controls
            ' In a single-line If, every statement joined by a colon belongs to the If, so none of
            ' the extra assignments in these lines reach other control types.
            If TypeOf m Is Label Then CType(m, Label).ForeColor = THEME_TEXT_COLOR

            If TypeOf m Is TextBox Then CType(m, TextBox).BackColor = THEME_BACKGROUND_MAIN_COLOR : CType(m, TextBox).ForeColor = THEME_TEXT_COLOR

            If TypeOf m Is ListBox Then CType(m, ListBox).BackColor = THEME_BACKGROUND_MAIN_COLOR : CType(m, ListBox).ForeColor = THEME_TEXT_COLOR

            ' The button border shares the text colour, and hover and pressed use the same hover
            ' colour, so pressing gives no extra visual step.
            If TypeOf m Is Button Then CType(m, Button).ForeColor = THEME_BUTTON_TEXT_COLOR : CType(m, Button).BackColor = THEME_BUTTON_MAIN_COLOR : CType(m, Button).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR : CType(m, Button).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR : CType(m, Button).FlatAppearance.MouseDownBackColor = THEME_BUTTON_HOVER_COLOR

            ' Unlike buttons, the pressed colour is the main background, and the checked state
            ' uses the checkbox main colour.
            If TypeOf m Is CheckBox Then CType(m, CheckBox).ForeColor = THEME_BUTTON_TEXT_COLOR : CType(m, CheckBox).BackColor = THEME_BUTTON_MAIN_COLOR : CType(m, CheckBox).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR : CType(m, CheckBox).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR : CType(m, CheckBox).FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR : CType(m, CheckBox).FlatAppearance.CheckedBackColor = THEME_CHECKBOX_MAIN_COLOR

            'FOLLOWING PORTION OF THE SCRIPT PERTAINS TO METROSETUI DLL
            If TypeOf m Is MetroSet_UI.Controls.MetroSetLabel Then CType(m, MetroSet_UI.Controls.MetroSetLabel).ForeColor = THEME_TEXT_COLOR

            If TypeOf m Is MetroSet_UI.Controls.MetroSetDivider Then CType(m, MetroSet_UI.Controls.MetroSetDivider).ForeColor = THEME_TEXT_COLOR

            ' The border takes the main background colour, so the bar's outline blends into the
            ' surface and only the progress fill shows.
            If TypeOf m Is MetroSet_UI.Controls.MetroSetProgressBar Then CType(m, MetroSet_UI.Controls.MetroSetProgressBar).BorderColor = THEME_BACKGROUND_MAIN_COLOR : CType(m, MetroSet_UI.Controls.MetroSetProgressBar).ProgressColor = THEME_PROGRESS_BAR_COLOR

            If TypeOf m Is MetroSet_UI.Controls.MetroSetCheckBox Then CType(m, MetroSet_UI.Controls.MetroSetCheckBox).ForeColor = THEME_TEXT_COLOR : CType(m, MetroSet_UI.Controls.MetroSetCheckBox).CheckSignColor = THEME_CHECKBOX_CHECK_COLOR : CType(m, MetroSet_UI.Controls.MetroSetCheckBox).BorderColor = THEME_TEXT_COLOR : CType(m, MetroSet_UI.Controls.MetroSetCheckBox).BackgroundColor = THEME_CHECKBOX_MAIN_COLOR

            ' The selected item's text uses the background colour over the selected colour, giving
            ' an inverted highlight against the normal list.
            If TypeOf m Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).BorderColor = THEME_TEXT_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).SelectedItemForeColor = THEME_BACKGROUND_MAIN_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).SelectedItemBackColor = THEME_CONTROL_SELECTED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).ForeColor = THEME_TEXT_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).ArrowColor = THEME_TEXT_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).BackgroundColor = THEME_BACKGROUND_MAIN_COLOR
                ' When disabled, only the background changes to the disabled button colour; text
                ' and border stay the normal text colour.
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).DisabledBackColor = THEME_BUTTON_DISABLED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).DisabledForeColor = THEME_TEXT_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetComboBox).DisabledBorderColor = THEME_TEXT_COLOR
            End If

            ' All three disabled properties share one colour, so a disabled switch looks the same
            ' whether it is on or off.
            If TypeOf m Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).CheckColor = THEME_SWITCH_ON_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).UnCheckColor = THEME_SWITCH_OFF_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).SymbolColor = THEME_SWITCH_SYMBOL_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).BorderColor = THEME_SWITCH_BORDER_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).DisabledCheckColor = THEME_SWITCH_DISABLED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).DisabledUnCheckColor = THEME_SWITCH_DISABLED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetSwitch).DisabledBorderColor = THEME_SWITCH_DISABLED_COLOR
            End If

            ' As with switches, handle, value and background all collapse to a single disabled
            ' colour.
            If TypeOf m Is MetroSet_UI.Controls.MetroSetTrackBar Then
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).HandlerColor = THEME_TRACKBAR_HANDLE_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).ValueColor = THEME_TRACKBAR_VALUE_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).BackgroundColor = THEME_TRACKBAR_BACKGROUND_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).DisabledHandlerColor = THEME_TRACKBAR_DISABLED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).DisabledValueColor = THEME_TRACKBAR_DISABLED_COLOR
                CType(m, MetroSet_UI.Controls.MetroSetTrackBar).DisabledBackColor = THEME_TRACKBAR_DISABLED_COLOR
            End If
        Next

        'set the theme menu background and foreground colors (this is not done courtesy of the settings container, as these values drive it)
        THEMES_MENU_LIGHT.BackColor = Color.White
        ' These are literal colours independent of the current theme values, so each menu entry
        ' always previews its own theme whatever theme is active; TRON and THEMATRIX share a black
        ' background and differ only by their text colours set below.
        THEMES_MENU_DARK.BackColor = Color.FromArgb(30, 30, 30)
        THEMES_MENU_EDLAUNCHER.BackColor = Color.FromArgb(39, 39, 39)
        THEMES_MENU_MISSIONEDITOR.BackColor = Color.FromArgb(45, 62, 80)
        THEMES_MENU_SOFTBLUE.BackColor = Color.FromArgb(191, 205, 219)
        THEMES_MENU_ARMY.BackColor = Color.FromArgb(114, 119, 122)
        THEMES_MENU_STEEL.BackColor = Color.FromArgb(192, 192, 192)
        THEMES_MENU_BAJT.BackColor = Color.FromArgb(31, 58, 125)
        THEMES_MENU_USAF.BackColor = Color.FromArgb(0, 47, 136)
        THEMES_MENU_TRON.BackColor = Color.FromArgb(0, 0, 0)
        THEMES_MENU_CLASSICUSNF.BackColor = Color.FromArgb(72, 72, 72)
        THEMES_MENU_TEAMRED.BackColor = Color.FromArgb(102, 27, 28)
        THEMES_MENU_MASTERCHIEF117.BackColor = Color.FromArgb(80, 90, 40)
        THEMES_MENU_THEMATRIX.BackColor = Color.FromArgb(0, 0, 0)
        THEMES_MENU_TPSGREY.BackColor = Color.FromArgb(149, 159, 168)
        THEMES_MENU_USAF_TB.BackColor = Color.FromArgb(240, 240, 240)

        ' Paired with the backgrounds above, for example STEEL gets dark grey (47, 47, 47) text on
        ' (192, 192, 192), while USAF gets white text on (0, 47, 136).
        THEMES_MENU_LIGHT.ForeColor = Color.FromArgb(47, 47, 47)
        THEMES_MENU_DARK.ForeColor = Color.FromArgb(170, 170, 170)
        THEMES_MENU_EDLAUNCHER.ForeColor = Color.FromArgb(245, 158, 15)
        THEMES_MENU_MISSIONEDITOR.ForeColor = Color.FromArgb(110, 120, 135)
        THEMES_MENU_SOFTBLUE.ForeColor = Color.Black
        THEMES_MENU_ARMY.ForeColor = Color.FromArgb(172, 174, 173)
        THEMES_MENU_STEEL.ForeColor = Color.FromArgb(47, 47, 47)
        THEMES_MENU_BAJT.ForeColor = Color.FromArgb(250, 177, 22)
        THEMES_MENU_USAF.ForeColor = Color.FromArgb(255, 255, 255)
        THEMES_MENU_TRON.ForeColor = Color.FromArgb(41, 201, 252)
        THEMES_MENU_THEMATRIX.ForeColor = Color.FromArgb(92, 198, 90)
        THEMES_MENU_CLASSICUSNF.ForeColor = Color.FromArgb(196, 196, 196)
        THEMES_MENU_TEAMRED.ForeColor = Color.FromArgb(255, 255, 255)
        THEMES_MENU_MASTERCHIEF117.ForeColor = Color.FromArgb(190, 190, 190)
        THEMES_MENU_TPSGREY.ForeColor = Color.FromArgb(86, 99, 107)
        ' USAF_TB gets near-black text on its near-white (240, 240, 240) background.
        THEMES_MENU_USAF_TB.ForeColor = Color.FromArgb(25, 25, 25)
    End Sub

End Class
