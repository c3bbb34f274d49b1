' Builds and applies a theme file from a template, based on the current THEME string. Every
' recognised theme takes the same path. The template text is copied from
' SETTINGS_THEME_HEX_CODE_MASTER into SETTINGS_THEME_HEX_CODE_EXPORT, and two placeholders are
' replaced with that theme's accent hex code and display name. The result is written over
' THEME.XML under USER_PROFILE_APP_PATH, and ThemePath is then pointed at it. Some themes also set
' the selected-tab text colour on eight tab controls on this form and on one tab control on
' FORM_MINI. All of this sits in one Try, so any failure ends in a single log line.
Imports System.IO
Partial Public Class FORM_MAIN

    ''' <summary>
    ''' Handles one theme per call. The branch is chosen by the value THEME holds at the moment of
    ''' the call. A THEME that matches none of the branches falls through with no effect: no file is
    ''' written, ThemePath is unchanged and the tab colours are kept. Calling it twice with the same
    ''' THEME rewrites the same file with the same content.
    ''' </summary>
    Public Sub SET_THEME_COLORS()
        ' The whole branch chain is inside this Try, including the file write and the tab-colour
        ' assignments on FORM_MINI. A failure at any step skips the steps after it and goes
        ' straight to the log line in the Catch.
        Try
            ' Branches are tested in order and only the first match runs. The names must match the
            ' stored THEME string as written here, including spaces and underscores ("ED_LAUNCHER"
            ' and "ED MSN EDITOR" are matched differently).
            If THEME = "Navy" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' The export box is reloaded from the master template on every call. This means
                ' the placeholders below are always found in fresh template text, not in a
                ' previous theme's output where they would already have been replaced.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#fab116")
                ' String.Replace is ordinal and swaps every occurrence. A template that holds
                ' MASTER_COLOR twice comes out holding #fab116 twice, and TELDEVIK_THEME becomes
                ' "TELDEVIK USN Theme". A template that lacks a placeholder passes through
                ' unchanged, and no error is raised.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK USN Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                ' Blocks the calling thread for 250 ms after the file write, before ThemePath is
                ' reassigned. If this runs on the form's thread, the window does not respond for
                ' that quarter second. The same pause appears in every branch.
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' THEME_BACKGROUND_MAIN_COLOR is only read here, never assigned in this method.
                ' The selected-tab text therefore takes whatever value that field holds when the
                ' call is made. If it is changed later, these tabs keep the older colour until
                ' this method runs again.
                TAB_CONTROL_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_INFORMATION.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                ' The ninth tab control lives on FORM_MINI. This branch, like the others that
                ' recolour tabs, updates that form too, so both windows show the same selected-tab
                ' text colour.
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            ElseIf THEME = "Army" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' The Army branch produces its own THEME.XML but sets no tab colours. The
                ' selected-tab text keeps whatever colour an earlier call or the designer gave it.
                ' Switching from a theme that set black or white text leaves that colour in place.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#cfcecc")
                ' The display name written into the file differs from the THEME key: the key is
                ' "Army" and the inserted name is "TELDEVIK Army Olive Theme".
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Army Olive Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                ' The write has already finished here. If it had thrown, the Catch would have been
                ' reached and ThemePath would still point at its previous value.
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "USAF" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' USAF and TEAM RED both substitute #ffffff. The files they produce differ only in
                ' the inserted display name.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#ffffff")
                ' Because the write below uses Encoding.ASCII, any non-ASCII character in the
                ' template or in a display name would be stored as "?". All names used in this
                ' method are plain ASCII.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK USAF Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' USAF uses a fixed Color.Black instead of THEME_BACKGROUND_MAIN_COLOR. These tabs
                ' do not follow later changes to that field.
                TAB_CONTROL_MAIN.SelectedTextColor = Color.Black
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = Color.Black
                TAB_CONTROL_MODULES.SelectedTextColor = Color.Black
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = Color.Black
                TAB_CONTROL_BUILDS.SelectedTextColor = Color.Black
                TAB_CONTROL_INFORMATION.SelectedTextColor = Color.Black
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = Color.Black
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = Color.Black
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = Color.Black

            ElseIf THEME = "THUNDERBIRDS" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#003471")
                ' The THUNDERBIRDS name keeps the key's capitals: "TELDEVIK THUNDERBIRDS Theme".
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK THUNDERBIRDS Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' FromArgb with three arguments gives an opaque colour (alpha 255) with red, green
                ' and blue each 238, a light grey. Changing it means editing all nine lines of
                ' this branch.
                TAB_CONTROL_MAIN.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_MODULES.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_BUILDS.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_INFORMATION.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = Color.FromArgb(238, 238, 238)
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = Color.FromArgb(238, 238, 238)
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = Color.FromArgb(238, 238, 238)

            ElseIf THEME = "MASTERCHIEF 117" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' MASTERCHIEF 117 writes the same accent #fab116 as Navy and recolours the same
                ' nine tabs from the same field.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#fab116")
                ' This display name is the only text in the generated file that tells this theme
                ' apart from Navy.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK MASTERCHIEF 117 Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' The same nine assignments as the Navy branch: selected-tab text takes the
                ' current THEME_BACKGROUND_MAIN_COLOR.
                TAB_CONTROL_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_INFORMATION.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            ElseIf THEME = "MATRIX" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' MATRIX is one of the branches that writes a file without touching tab colours.
                ' The previous selected-tab text colour stays.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#5cc65a")
                ' The inserted display name is copied from the string literal exactly as written.
                ' It is not built from the THEME key.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Maxtrix Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "Light" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' Light, Dark, ED MSN EDITOR, TRON and SOFT BLUE all substitute #41b1e1. Their
                ' files differ only in the inserted display name.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#41b1e1")
                ' Light sets no tab colours, so moving from a theme that set white text leaves
                ' white text in place under Light.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Light Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "Dark" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' Dark follows the same steps as Light with a different display name and no
                ' tab-colour assignments.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#41b1e1")
                ' WriteAllText is called with append set to False, so each branch replaces the
                ' whole of THEME.XML instead of adding to it.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Dark Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "ED_LAUNCHER" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' The key uses an underscore ("ED_LAUNCHER"), while the mission-editor key below
                ' uses spaces. A THEME string must match the spelling of its own branch.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#ffb941")
                ' The display name for this theme omits the trailing word "Theme" that the other
                ' branches add.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK ED Launcher")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                ' Same 250 ms pause as the other branches, after the file is written and before
                ' ThemePath is reassigned.
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' The selected-tab text for this theme also comes from THEME_BACKGROUND_MAIN_COLOR
                ' at call time.
                TAB_CONTROL_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_INFORMATION.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            ElseIf THEME = "ED MSN EDITOR" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' ED MSN EDITOR starts from the same master template as every other branch, so
                ' edits to that template affect all themes at once.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#41b1e1")
                ' Only the display name sets this file apart from the Light, Dark, TRON and SOFT
                ' BLUE files, which use the same accent.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Mission Editor Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' The field is read once per assignment. Each tab gets the same value because
                ' nothing between these lines changes it.
                TAB_CONTROL_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_INFORMATION.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            ElseIf THEME = "TRON" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' TRON writes its file and leaves tab colours unchanged, like MATRIX, Light and
                ' Dark.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#41b1e1")
                ' The name placeholder is replaced after the colour placeholder. Neither
                ' replacement string contains the other placeholder, so the order does not change
                ' the result.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK TRON Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "SOFT BLUE" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' SOFT BLUE is the last of the branches that set no tab colours.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#41b1e1")
                ' As in every branch, ThemePath is then set to the same USER_PROFILE_APP_PATH &
                ' "\THEME.XML" path, so all themes share one output file.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Soft Blue Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

            ElseIf THEME = "STEEL" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' STEEL substitutes a very dark accent, #141414, and pairs it with white
                ' selected-tab text below.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#141414")
                ' The file path is built by string concatenation with a leading backslash.
                ' USER_PROFILE_APP_PATH is expected to have no trailing separator, or the path
                ' will contain a doubled one.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Steel Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' STEEL and USNF use a fixed Color.White, so these tabs ignore
                ' THEME_BACKGROUND_MAIN_COLOR under these two themes.
                TAB_CONTROL_MAIN.SelectedTextColor = Color.White
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = Color.White
                TAB_CONTROL_MODULES.SelectedTextColor = Color.White
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = Color.White
                TAB_CONTROL_BUILDS.SelectedTextColor = Color.White
                TAB_CONTROL_INFORMATION.SelectedTextColor = Color.White
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = Color.White
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = Color.White
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = Color.White

            ElseIf THEME = "USNF" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' USNF substitutes #153d86 and, like STEEL, sets white selected-tab text.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#153d86")
                ' The display name keeps the key's letters as written: "TELDEVIK USNF Theme".
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK USNF Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' Same nine controls as every recolouring branch. If a tab control is added to the
                ' form, it needs a line in each of these blocks.
                TAB_CONTROL_MAIN.SelectedTextColor = Color.White
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = Color.White
                TAB_CONTROL_MODULES.SelectedTextColor = Color.White
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = Color.White
                TAB_CONTROL_BUILDS.SelectedTextColor = Color.White
                TAB_CONTROL_INFORMATION.SelectedTextColor = Color.White
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = Color.White
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = Color.White
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = Color.White

            ElseIf THEME = "TEAM RED" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' TEAM RED substitutes #ffffff, the same accent as USAF, and uses black tab text
                ' as USAF does.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#ffffff")
                ' Apart from this name, the THEME.XML written for TEAM RED matches the one written
                ' for USAF.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK Team Red Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' Black text on the selected tab, fixed regardless of THEME_BACKGROUND_MAIN_COLOR.
                TAB_CONTROL_MAIN.SelectedTextColor = Color.Black
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = Color.Black
                TAB_CONTROL_MODULES.SelectedTextColor = Color.Black
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = Color.Black
                TAB_CONTROL_BUILDS.SelectedTextColor = Color.Black
                TAB_CONTROL_INFORMATION.SelectedTextColor = Color.Black
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = Color.Black
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = Color.Black
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = Color.Black

            ElseIf THEME = "TPS" Then

                'CREATE THEME HEX FILE
                SETTINGS_THEME_HEX_CODE_EXPORT.Clear()
                ' TPS is the last branch. Any THEME after this point in the chain, or not listed
                ' at all, does nothing.
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_MASTER.Text

                'CHANGE HEX CODES FOR SELECTED THEME
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("MASTER_COLOR", "#56636b")
                ' The display name uses an underscore, "TPS_Grey", even though the key is just
                ' "TPS".
                SETTINGS_THEME_HEX_CODE_EXPORT.Text = SETTINGS_THEME_HEX_CODE_EXPORT.Text.Replace("TELDEVIK_THEME", "TELDEVIK TPS_Grey Theme")

                'WRITE HEX CODE FILE
                My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\THEME.XML", SETTINGS_THEME_HEX_CODE_EXPORT.Text, False, System.Text.Encoding.ASCII)
                System.Threading.Thread.Sleep(250)

                'SET THEEME PATH TO NEW FILE
                ThemePath = USER_PROFILE_APP_PATH & "\THEME.XML"

                ' TPS ties the selected-tab text to THEME_BACKGROUND_MAIN_COLOR, as Navy,
                ' MASTERCHIEF 117, ED_LAUNCHER and ED MSN EDITOR do.
                TAB_CONTROL_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_INFORMATION.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_VERSIONS_SERVERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                TAB_CONTROL_LAUNCHERS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                FORM_MINI.MINI_TABCONTROL_BUILDS.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            End If
        Catch ex As Exception
            ' Every exception from the branches ends here with the same message, whatever its
            ' cause. The exception details are not logged. Work done before the failure is kept,
            ' so the export box may already hold substituted text even though THEME.XML, ThemePath
            ' or the tab colours were not updated.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Theme File Error, Check User profile path")
        End Try
    End Sub

End Class
