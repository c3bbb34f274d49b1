Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart70()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.Location = New System.Drawing.Point(25, 263)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.Name = "ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS"
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.Size = New System.Drawing.Size(198, 18)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.TabIndex = 9943
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS.Text = "Custom launch scripts"
        '
        'ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION
        '
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.Location = New System.Drawing.Point(695, 287)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.Name = "ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION"
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.Size = New System.Drawing.Size(473, 121)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.TabIndex = 9942
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_SCRIPTS_DESCRIPTION.Text = "Used for Custom Commands, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saved as a Batch File" &
    " and launched before the sim." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i.e. :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@echo" &
    " off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cd C:\Program Files\Notepad++\" & Global.Microsoft.VisualBasic.ChrW(34) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start " &
    "notepad++.exe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION
        '
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Location = New System.Drawing.Point(695, 192)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Name = "ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION"
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Size = New System.Drawing.Size(473, 72)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.TabIndex = 9941
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Text = resources.GetString("ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS_DESCRIPTION.Text")
        '
        'ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS
        '
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.Location = New System.Drawing.Point(25, 170)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.Name = "ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS"
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.Size = New System.Drawing.Size(198, 18)
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.TabIndex = 9940
        Me.ADV_LAUNCH_OPTIONS_CUSTOM_ARGUMENTS.Text = "Custom launch arguments"
        '
        'ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS
        '
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Location = New System.Drawing.Point(492, 77)
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Name = "ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS"
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Size = New System.Drawing.Size(473, 72)
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.TabIndex = 9939
        Me.ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Text = resources.GetString("ADV_LAUNCH_OPTIONS_VR_DESCRIPTIONS.Text")
        '
        'ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL
        '
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.Location = New System.Drawing.Point(25, 8)
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.Name = "ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL"
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.Size = New System.Drawing.Size(198, 18)
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.TabIndex = 9937
        Me.ADV_LAUNCH_OPTIONS_EXT_APPS_LABEL.Text = "External app launchers"
        '
        'PANELTEXTBOX_ADVLAUNCH_AUTOEXEC
        '
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Location = New System.Drawing.Point(25, 463)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Name = "PANELTEXTBOX_ADVLAUNCH_AUTOEXEC"
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.Size = New System.Drawing.Size(650, 124)
        Me.PANELTEXTBOX_ADVLAUNCH_AUTOEXEC.TabIndex = 9916
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.MaxLength = 1000
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Multiline = True
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Size = New System.Drawing.Size(648, 119)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.TabIndex = 4606
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX, resources.GetString("ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.ToolTip"))
        '
        'PANELTEXTBOX_ADVLAUNCH_SCRIPTS
        '
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Location = New System.Drawing.Point(25, 287)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Name = "PANELTEXTBOX_ADVLAUNCH_SCRIPTS"
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.Size = New System.Drawing.Size(650, 124)
        Me.PANELTEXTBOX_ADVLAUNCH_SCRIPTS.TabIndex = 9915
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.MaxLength = 5000
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Multiline = True
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Size = New System.Drawing.Size(648, 119)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.TabIndex = 4604
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX, "Enter Scripts here, ie:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@echo off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cd C:\Pr" &
        "ogram Files\Notepad++\" & Global.Microsoft.VisualBasic.ChrW(34) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "start notepad++.exe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exit")
        '
        'PANELTEXTBOX_ADVLAUNCH_ARGS
        '
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Controls.Add(Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Location = New System.Drawing.Point(25, 194)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Name = "PANELTEXTBOX_ADVLAUNCH_ARGS"
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.Size = New System.Drawing.Size(650, 22)
        Me.PANELTEXTBOX_ADVLAUNCH_ARGS.TabIndex = 9914
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Location = New System.Drawing.Point(1, 1)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.MaxLength = 250
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Size = New System.Drawing.Size(648, 18)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.TabIndex = 4602
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX, "Custom Launch Arguments, separated by space (ie: --norender --webgui --force_disa" &
        "ble_VR)")
        '
        'ADV_LAUNCH_OPTIONS_RENDER_API
        '
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.AllowDrop = True
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.CausesValidation = False
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.FormattingEnabled = True
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.ItemHeight = 20
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Items.AddRange(New Object() {"Windows Default", "Open XR Runtimes", "Oculus VR Runtimes", "Steam VR Runtimes"})
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Location = New System.Drawing.Point(229, 77)
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Name = "ADV_LAUNCH_OPTIONS_RENDER_API"
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItemForeColor = System.Drawing.Color.White
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Size = New System.Drawing.Size(240, 26)
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.TabIndex = 4600
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_RENDER_API.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_RENDER_API, "Select your VR Rendering Driver to launch sim with (OpenXR is w.i.p.)")
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Location = New System.Drawing.Point(230, 168)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = False
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.TabIndex = 4601
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Text = "HI!"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH, "Enable Customer Launch Arguments")
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Location = New System.Drawing.Point(230, 437)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Switched = False
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.TabIndex = 4605
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.Text = "HI!"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH, resources.GetString("ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.ToolTip"))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH
        '
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.BackgroundColor = System.Drawing.Color.Empty
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.IsDerivedStyle = True
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Location = New System.Drawing.Point(230, 261)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Name = "ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Size = New System.Drawing.Size(58, 22)
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Style = MetroSet_UI.Enums.Style.Light
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = False
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.TabIndex = 4603
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Text = "HI!"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.ThemeAuthor = "Narwin"
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.ThemeName = "MetroLight"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH, "Enable Custom Launch Scripts (Executed as a .bat before DCS is launched)")
        Me.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'ADV_LAUNCH_OPTIONS_VR_RENDERING
        '
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.Location = New System.Drawing.Point(25, 77)
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.Name = "ADV_LAUNCH_OPTIONS_VR_RENDERING"
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.Size = New System.Drawing.Size(198, 34)
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.TabIndex = 9938
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING.Text = "VR Rendering Driver" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*When Launching w/ VR On"
        '
        'ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS
        '
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.BackColor = System.Drawing.Color.Transparent
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.Location = New System.Drawing.Point(230, 112)
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.Name = "ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS"
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.Size = New System.Drawing.Size(200, 18)
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.TabIndex = 9956
        Me.ADV_LAUNCH_OPTIONS_VR_RENDERING_DEBUG_OPTIONS.Text = "Advanced debug options"
        '
        'TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
        '
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_SETTINGS_PRESET_CONTROL)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_SAVE_STATS)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_LOAD_STATS)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_HDD_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_GPU_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_CPU_DEMAND)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.TAB_CONTROL_OPTIONS_EDITOR)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_PRESET_EDITOR_BOX_B)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_PRESET_EDITOR_BOX_A)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls.Add(Me.OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Font = Nothing
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Name = "TAB_CONTROL_MAIN_PRESET_EDITOR_GUI"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Size = New System.Drawing.Size(1234, 666)
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.TabIndex = 7
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Text = "Options Preset Editor"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.ToolTipText = Nothing
        '
        'OPTIONS_SETTINGS_PRESET_QUICKSAVE
        '
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Location = New System.Drawing.Point(338, 5)
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Name = "OPTIONS_SETTINGS_PRESET_QUICKSAVE"
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Size = New System.Drawing.Size(98, 24)
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.TabIndex = 9969
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.Text = "QUICK SAVE"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE, "Options.lua Quick Save")
        Me.OPTIONS_SETTINGS_PRESET_QUICKSAVE.UseVisualStyleBackColor = True
        '
        'OPTIONS_SETTINGS_PRESET_CONTROL
        '
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.ForeColor = System.Drawing.Color.Black
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Location = New System.Drawing.Point(17, 5)
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Name = "OPTIONS_SETTINGS_PRESET_CONTROL"
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Size = New System.Drawing.Size(315, 24)
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.TabIndex = 9968
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.Text = "GRAPHICS SETTINGS / PRESETS MANAGEMENT MENU"
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_SETTINGS_PRESET_CONTROL, "Graphics Settings / Presets Management Menu ")
        Me.OPTIONS_SETTINGS_PRESET_CONTROL.UseVisualStyleBackColor = True
        '
        'OPTIONS_EDITOR_HOME_SAVE_STATS
        '
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Location = New System.Drawing.Point(1050, 50)
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Name = "OPTIONS_EDITOR_HOME_SAVE_STATS"
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Size = New System.Drawing.Size(158, 100)
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.TabIndex = 9949
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Text = "Preset Saving Stats:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values" &
    " Updated:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Skipped:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values " &
    "Failed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Saved Success:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Save" &
    "d Failed:"
        Me.OPTIONS_EDITOR_HOME_SAVE_STATS.Visible = False
        '
        'OPTIONS_EDITOR_HOME_LOAD_STATS
        '
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.Location = New System.Drawing.Point(850, 50)
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.Name = "OPTIONS_EDITOR_HOME_LOAD_STATS"
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.Size = New System.Drawing.Size(158, 100)
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.TabIndex = 9948
        Me.OPTIONS_EDITOR_HOME_LOAD_STATS.Text = "Preset Loading Stats:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values" &
    " Scanned:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Skipped:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values " &
    "Failed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Loaded Success:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Values Load" &
    "ed Failed:"
        '
        'OPTIONS_EDITOR_HOME_HDD_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.Location = New System.Drawing.Point(864, 243)
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.Name = "OPTIONS_EDITOR_HOME_HDD_DEMAND"
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.TabIndex = 9947
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.Text = "DISK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_HDD_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_SHADER_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.Location = New System.Drawing.Point(840, 400)
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.Name = "OPTIONS_EDITOR_HOME_SHADER_DEMAND"
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.TabIndex = 9946
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.Text = "SHADER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_SHADER_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_RENDER_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.Location = New System.Drawing.Point(942, 507)
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.Name = "OPTIONS_EDITOR_HOME_RENDER_DEMAND"
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.TabIndex = 9945
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.Text = "RENDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_RENDER_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_VRAM_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.Location = New System.Drawing.Point(1076, 507)
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.Name = "OPTIONS_EDITOR_HOME_VRAM_DEMAND"
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.TabIndex = 9944
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.Text = "VRAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_VRAM_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_GPU_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.Location = New System.Drawing.Point(1180, 400)
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.Name = "OPTIONS_EDITOR_HOME_GPU_DEMAND"
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.TabIndex = 9943
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.Text = "GPU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_GPU_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_SRAM_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.Location = New System.Drawing.Point(1156, 243)
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.Name = "OPTIONS_EDITOR_HOME_SRAM_DEMAND"
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.TabIndex = 9942
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.Text = "SYS RAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_SRAM_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_EDITOR_HOME_CPU_DEMAND
        '
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.Location = New System.Drawing.Point(1009, 180)
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.Name = "OPTIONS_EDITOR_HOME_CPU_DEMAND"
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.Size = New System.Drawing.Size(54, 28)
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.TabIndex = 9941
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.Text = "CPU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEMAND"
        Me.OPTIONS_EDITOR_HOME_CPU_DEMAND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OPTIONS_PRESET_EDITOR_PRESET_CHANGES
        '
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Location = New System.Drawing.Point(1193, 616)
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Multiline = True
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Name = "OPTIONS_PRESET_EDITOR_PRESET_CHANGES"
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Size = New System.Drawing.Size(40, 20)
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.TabIndex = 5089
        Me.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Visible = False
        '
        'TAB_CONTROL_OPTIONS_EDITOR
        '
        Me.TAB_CONTROL_OPTIONS_EDITOR.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.TAB_CONTROL_OPTIONS_EDITOR.AnimateTime = 200
        Me.TAB_CONTROL_OPTIONS_EDITOR.BackgroundColor = System.Drawing.Color.White
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_HOME)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_RENDERING)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_SHADERS)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_TERRAIN)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_VR)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_VIEWS)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_DIFFICULTY)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_SOUND)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Controls.Add(Me.TAB_CONTROL_OPTIONS_MISC)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Cursor = System.Windows.Forms.Cursors.Default
        Me.TAB_CONTROL_OPTIONS_EDITOR.IsDerivedStyle = True
        Me.TAB_CONTROL_OPTIONS_EDITOR.ItemSize = New System.Drawing.Size(100, 38)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Location = New System.Drawing.Point(15, 30)
        Me.TAB_CONTROL_OPTIONS_EDITOR.Name = "TAB_CONTROL_OPTIONS_EDITOR"
        Me.TAB_CONTROL_OPTIONS_EDITOR.SelectedIndex = 0
        Me.TAB_CONTROL_OPTIONS_EDITOR.SelectedTextColor = System.Drawing.Color.White
        Me.TAB_CONTROL_OPTIONS_EDITOR.Size = New System.Drawing.Size(815, 631)
        Me.TAB_CONTROL_OPTIONS_EDITOR.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TAB_CONTROL_OPTIONS_EDITOR.Speed = 100
        Me.TAB_CONTROL_OPTIONS_EDITOR.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_OPTIONS_EDITOR.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_OPTIONS_EDITOR.TabIndex = 5079
        Me.TAB_CONTROL_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.TAB_CONTROL_OPTIONS_EDITOR.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_OPTIONS_EDITOR.ThemeName = "MetroLight"
        Me.TAB_CONTROL_OPTIONS_EDITOR.UnselectedTextColor = System.Drawing.Color.Gray
        Me.TAB_CONTROL_OPTIONS_EDITOR.UseAnimation = False
        '
        'TAB_CONTROL_OPTIONS_HOME
        '
        Me.TAB_CONTROL_OPTIONS_HOME.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_OPTIONS_HOME.Controls.Add(Me.OPTIONS_EDITOR_HOME_LABEL)
        Me.TAB_CONTROL_OPTIONS_HOME.Font = Nothing
        Me.TAB_CONTROL_OPTIONS_HOME.ImageIndex = 0
        Me.TAB_CONTROL_OPTIONS_HOME.ImageKey = Nothing
        Me.TAB_CONTROL_OPTIONS_HOME.IsDerivedStyle = True
        Me.TAB_CONTROL_OPTIONS_HOME.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_HOME.Name = "TAB_CONTROL_OPTIONS_HOME"
        Me.TAB_CONTROL_OPTIONS_HOME.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_HOME.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_OPTIONS_HOME.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_OPTIONS_HOME.TabIndex = 8
        Me.TAB_CONTROL_OPTIONS_HOME.Text = "Welcome"
        Me.TAB_CONTROL_OPTIONS_HOME.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_OPTIONS_HOME.ThemeName = "MetroLight"
        Me.TAB_CONTROL_OPTIONS_HOME.ToolTipText = Nothing
        '
        'OPTIONS_EDITOR_HOME_LABEL
        '
        Me.OPTIONS_EDITOR_HOME_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.OPTIONS_EDITOR_HOME_LABEL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_HOME_LABEL.Location = New System.Drawing.Point(0, 75)
        Me.OPTIONS_EDITOR_HOME_LABEL.Name = "OPTIONS_EDITOR_HOME_LABEL"
        Me.OPTIONS_EDITOR_HOME_LABEL.Size = New System.Drawing.Size(787, 395)
        Me.OPTIONS_EDITOR_HOME_LABEL.TabIndex = 9940
        Me.OPTIONS_EDITOR_HOME_LABEL.Text = resources.GetString("OPTIONS_EDITOR_HOME_LABEL.Text")
        '
        'TAB_CONTROL_OPTIONS_RENDERING
        '
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.PANELTEXTBOX_MAX_FPS)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FILTERING_HEADER)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_DISPLAYS_HEADER)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_LOD_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_GAMMA_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FOV_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_GUI_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MSG_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.PANELTEXTBOX_RENDER_HEIGHT)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.PANELTEXTBOX_RENDER_WIDTH)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.PANELTEXTBOX_RENDER_ASPECTRATIO)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_WIDTH_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_HEIGHT_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MONITOR_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_AVIONICS_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_VSYNC_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FULLSCREEN_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MIRRORS_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_REFLECTIONS_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_ASPECT_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_TEXTURES_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SSAA_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FSAF_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FPS_VALUE)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_LOD_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_GAMMA_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FOV_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_GUI_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MSG_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_SCRSHT_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_USER_MSAA)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_FSAA_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MSAA_LABEL)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_OPTIONS_RENDERING.Name = "TAB_CONTROL_OPTIONS_RENDERING"
        Me.TAB_CONTROL_OPTIONS_RENDERING.Size = New System.Drawing.Size(807, 585)
        Me.TAB_CONTROL_OPTIONS_RENDERING.TabIndex = 0
        Me.TAB_CONTROL_OPTIONS_RENDERING.Text = "Rendering"
        '
        'PANELTEXTBOX_MAX_FPS
        '
        Me.PANELTEXTBOX_MAX_FPS.Controls.Add(Me.OPTIONS_EDITOR_RENDER_MAX_FPS)
        Me.PANELTEXTBOX_MAX_FPS.Location = New System.Drawing.Point(531, 169)
        Me.PANELTEXTBOX_MAX_FPS.Name = "PANELTEXTBOX_MAX_FPS"
        Me.PANELTEXTBOX_MAX_FPS.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_MAX_FPS.Size = New System.Drawing.Size(28, 22)
        Me.PANELTEXTBOX_MAX_FPS.TabIndex = 10018
        '
        'OPTIONS_EDITOR_RENDER_MAX_FPS
        '
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.Location = New System.Drawing.Point(1, 1)
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.MaxLength = 6
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.Name = "OPTIONS_EDITOR_RENDER_MAX_FPS"
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.Size = New System.Drawing.Size(26, 18)
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.TabIndex = 4722
        Me.OPTIONS_EDITOR_RENDER_MAX_FPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TOOLTIPS_MAIN.SetToolTip(Me.OPTIONS_EDITOR_RENDER_MAX_FPS, "DCS Window width")
    End Sub

End Class
