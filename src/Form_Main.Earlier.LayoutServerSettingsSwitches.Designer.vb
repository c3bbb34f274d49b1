Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart53()
        Me.MetroSetSwitch_SERV_EVENT_EJT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_EJT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_EJT.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_EJT.Location = New System.Drawing.Point(523, 483)
        Me.MetroSetSwitch_SERV_EVENT_EJT.Name = "MetroSetSwitch_SERV_EVENT_EJT"
        Me.MetroSetSwitch_SERV_EVENT_EJT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_EJT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_EJT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_EJT.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_EJT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_EJT.TabIndex = 4937
        Me.MetroSetSwitch_SERV_EVENT_EJT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_EJT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_EJT, "Shows Events in Chat window : Ejections")
        Me.MetroSetSwitch_SERV_EVENT_EJT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_EVENTEJECT
        '
        Me.MetroSetLabel_SERV_EVENTEJECT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTEJECT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTEJECT.Location = New System.Drawing.Point(350, 484)
        Me.MetroSetLabel_SERV_EVENTEJECT.Name = "MetroSetLabel_SERV_EVENTEJECT"
        Me.MetroSetLabel_SERV_EVENTEJECT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTEJECT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTEJECT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTEJECT.TabIndex = 1368
        Me.MetroSetLabel_SERV_EVENTEJECT.Text = "Event : Player Eject"
        Me.MetroSetLabel_SERV_EVENTEJECT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTEJECT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTEJECT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_EVENT_ROL
        '
        Me.MetroSetSwitch_SERV_EVENT_ROL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EVENT_ROL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EVENT_ROL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EVENT_ROL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EVENT_ROL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EVENT_ROL.Location = New System.Drawing.Point(523, 456)
        Me.MetroSetSwitch_SERV_EVENT_ROL.Name = "MetroSetSwitch_SERV_EVENT_ROL"
        Me.MetroSetSwitch_SERV_EVENT_ROL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EVENT_ROL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EVENT_ROL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EVENT_ROL.Switched = False
        Me.MetroSetSwitch_SERV_EVENT_ROL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EVENT_ROL.TabIndex = 4936
        Me.MetroSetSwitch_SERV_EVENT_ROL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EVENT_ROL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EVENT_ROL, "Shows Events in Chat window : Role Changes")
        Me.MetroSetSwitch_SERV_EVENT_ROL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_EVENTROLE
        '
        Me.MetroSetLabel_SERV_EVENTROLE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_EVENTROLE.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_EVENTROLE.Location = New System.Drawing.Point(350, 457)
        Me.MetroSetLabel_SERV_EVENTROLE.Name = "MetroSetLabel_SERV_EVENTROLE"
        Me.MetroSetLabel_SERV_EVENTROLE.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_EVENTROLE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_EVENTROLE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_EVENTROLE.TabIndex = 1366
        Me.MetroSetLabel_SERV_EVENTROLE.Text = "Event : Player Role"
        Me.MetroSetLabel_SERV_EVENTROLE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_EVENTROLE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_EVENTROLE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SERV_PASS
        '
        Me.MetroSetLabel_SERV_PASS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PASS.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PASS.Location = New System.Drawing.Point(21, 179)
        Me.MetroSetLabel_SERV_PASS.Name = "MetroSetLabel_SERV_PASS"
        Me.MetroSetLabel_SERV_PASS.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PASS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PASS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PASS.TabIndex = 1363
        Me.MetroSetLabel_SERV_PASS.Text = "Server Password"
        Me.MetroSetLabel_SERV_PASS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PASS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PASS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SERV_DESC
        '
        Me.MetroSetLabel_SERV_DESC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_DESC.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_DESC.Location = New System.Drawing.Point(21, 74)
        Me.MetroSetLabel_SERV_DESC.Name = "MetroSetLabel_SERV_DESC"
        Me.MetroSetLabel_SERV_DESC.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_DESC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_DESC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_DESC.TabIndex = 1361
        Me.MetroSetLabel_SERV_DESC.Text = "Server Description"
        Me.MetroSetLabel_SERV_DESC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_DESC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_DESC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_SERV_NAME
        '
        Me.MetroSetLabel_SERV_NAME.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_NAME.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_NAME.Location = New System.Drawing.Point(21, 47)
        Me.MetroSetLabel_SERV_NAME.Name = "MetroSetLabel_SERV_NAME"
        Me.MetroSetLabel_SERV_NAME.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_NAME.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_NAME.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_NAME.TabIndex = 1359
        Me.MetroSetLabel_SERV_NAME.Text = "Server Name"
        Me.MetroSetLabel_SERV_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_NAME.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_NAME.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PUBL
        '
        Me.MetroSetSwitch_SERV_PUBL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PUBL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PUBL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PUBL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PUBL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PUBL.Location = New System.Drawing.Point(210, 266)
        Me.MetroSetSwitch_SERV_PUBL.Name = "MetroSetSwitch_SERV_PUBL"
        Me.MetroSetSwitch_SERV_PUBL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PUBL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PUBL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PUBL.Switched = False
        Me.MetroSetSwitch_SERV_PUBL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUBL.TabIndex = 4917
        Me.MetroSetSwitch_SERV_PUBL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PUBL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PUBL, "Makes the server visible to public")
        Me.MetroSetSwitch_SERV_PUBL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PUBLIC
        '
        Me.MetroSetLabel_SERV_PUBLIC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PUBLIC.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PUBLIC.Location = New System.Drawing.Point(21, 267)
        Me.MetroSetLabel_SERV_PUBLIC.Name = "MetroSetLabel_SERV_PUBLIC"
        Me.MetroSetLabel_SERV_PUBLIC.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PUBLIC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PUBLIC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PUBLIC.TabIndex = 1357
        Me.MetroSetLabel_SERV_PUBLIC.Text = "Public Server"
        Me.MetroSetLabel_SERV_PUBLIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PUBLIC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PUBLIC.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_RADIO
        '
        Me.MetroSetSwitch_SERV_RADIO.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_RADIO.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_RADIO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_RADIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_RADIO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_RADIO.Location = New System.Drawing.Point(210, 454)
        Me.MetroSetSwitch_SERV_RADIO.Name = "MetroSetSwitch_SERV_RADIO"
        Me.MetroSetSwitch_SERV_RADIO.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_RADIO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_RADIO.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_RADIO.Switched = False
        Me.MetroSetSwitch_SERV_RADIO.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_RADIO.TabIndex = 4923
        Me.MetroSetSwitch_SERV_RADIO.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_RADIO.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_RADIO, "Allows Dynamic Radios")
        Me.MetroSetSwitch_SERV_RADIO.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_DYNRADIO
        '
        Me.MetroSetLabel_SERV_DYNRADIO.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_DYNRADIO.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_DYNRADIO.Location = New System.Drawing.Point(21, 455)
        Me.MetroSetLabel_SERV_DYNRADIO.Name = "MetroSetLabel_SERV_DYNRADIO"
        Me.MetroSetLabel_SERV_DYNRADIO.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_DYNRADIO.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_DYNRADIO.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_DYNRADIO.TabIndex = 1355
        Me.MetroSetLabel_SERV_DYNRADIO.Text = "Allow Dynamic Radio"
        Me.MetroSetLabel_SERV_DYNRADIO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_DYNRADIO.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_DYNRADIO.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_TRIAL
        '
        Me.MetroSetSwitch_SERV_TRIAL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_TRIAL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_TRIAL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_TRIAL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_TRIAL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_TRIAL.Location = New System.Drawing.Point(210, 428)
        Me.MetroSetSwitch_SERV_TRIAL.Name = "MetroSetSwitch_SERV_TRIAL"
        Me.MetroSetSwitch_SERV_TRIAL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_TRIAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_TRIAL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_TRIAL.Switched = False
        Me.MetroSetSwitch_SERV_TRIAL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_TRIAL.TabIndex = 4922
        Me.MetroSetSwitch_SERV_TRIAL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_TRIAL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_TRIAL, "Allows Trial Only clients")
        Me.MetroSetSwitch_SERV_TRIAL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_TRIAL
        '
        Me.MetroSetLabel_SERV_TRIAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_TRIAL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_TRIAL.Location = New System.Drawing.Point(21, 429)
        Me.MetroSetLabel_SERV_TRIAL.Name = "MetroSetLabel_SERV_TRIAL"
        Me.MetroSetLabel_SERV_TRIAL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_TRIAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_TRIAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_TRIAL.TabIndex = 1353
        Me.MetroSetLabel_SERV_TRIAL.Text = "Allow Trial Only Clients"
        Me.MetroSetLabel_SERV_TRIAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_TRIAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_TRIAL.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PURECL
        '
        Me.MetroSetSwitch_SERV_PURECL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PURECL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PURECL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PURECL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PURECL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PURECL.Location = New System.Drawing.Point(523, 321)
        Me.MetroSetSwitch_SERV_PURECL.Name = "MetroSetSwitch_SERV_PURECL"
        Me.MetroSetSwitch_SERV_PURECL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PURECL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PURECL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PURECL.Switched = False
        Me.MetroSetSwitch_SERV_PURECL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURECL.TabIndex = 4931
        Me.MetroSetSwitch_SERV_PURECL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PURECL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PURECL, "Requires Clients to have Pure (unmodded installs)")
        Me.MetroSetSwitch_SERV_PURECL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PURECL
        '
        Me.MetroSetLabel_SERV_PURECL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PURECL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PURECL.Location = New System.Drawing.Point(350, 322)
        Me.MetroSetLabel_SERV_PURECL.Name = "MetroSetLabel_SERV_PURECL"
        Me.MetroSetLabel_SERV_PURECL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PURECL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PURECL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PURECL.TabIndex = 1351
        Me.MetroSetLabel_SERV_PURECL.Text = "Require Pure Clients"
        Me.MetroSetLabel_SERV_PURECL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PURECL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PURECL.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PUREMD
        '
        Me.MetroSetSwitch_SERV_PUREMD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PUREMD.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PUREMD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PUREMD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PUREMD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PUREMD.Location = New System.Drawing.Point(523, 348)
        Me.MetroSetSwitch_SERV_PUREMD.Name = "MetroSetSwitch_SERV_PUREMD"
        Me.MetroSetSwitch_SERV_PUREMD.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PUREMD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PUREMD.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PUREMD.Switched = False
        Me.MetroSetSwitch_SERV_PUREMD.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PUREMD.TabIndex = 4932
        Me.MetroSetSwitch_SERV_PUREMD.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PUREMD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PUREMD, "Requires Clients to have Pure (unmodded models)")
        Me.MetroSetSwitch_SERV_PUREMD.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PUREMDL
        '
        Me.MetroSetLabel_SERV_PUREMDL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PUREMDL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PUREMDL.Location = New System.Drawing.Point(350, 349)
        Me.MetroSetLabel_SERV_PUREMDL.Name = "MetroSetLabel_SERV_PUREMDL"
        Me.MetroSetLabel_SERV_PUREMDL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PUREMDL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PUREMDL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PUREMDL.TabIndex = 1349
        Me.MetroSetLabel_SERV_PUREMDL.Text = "Require Pure Models"
        Me.MetroSetLabel_SERV_PUREMDL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PUREMDL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PUREMDL.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PURESC
        '
        Me.MetroSetSwitch_SERV_PURESC.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PURESC.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PURESC.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PURESC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PURESC.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PURESC.Location = New System.Drawing.Point(523, 402)
        Me.MetroSetSwitch_SERV_PURESC.Name = "MetroSetSwitch_SERV_PURESC"
        Me.MetroSetSwitch_SERV_PURESC.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PURESC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PURESC.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PURESC.Switched = False
        Me.MetroSetSwitch_SERV_PURESC.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURESC.TabIndex = 4934
        Me.MetroSetSwitch_SERV_PURESC.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PURESC.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PURESC, "Requires Clients to have Pure (unmodded scripts)")
        Me.MetroSetSwitch_SERV_PURESC.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PURESCR
        '
        Me.MetroSetLabel_SERV_PURESCR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PURESCR.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PURESCR.Location = New System.Drawing.Point(350, 403)
        Me.MetroSetLabel_SERV_PURESCR.Name = "MetroSetLabel_SERV_PURESCR"
        Me.MetroSetLabel_SERV_PURESCR.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PURESCR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PURESCR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PURESCR.TabIndex = 1347
        Me.MetroSetLabel_SERV_PURESCR.Text = "Require Pure Scripts"
        Me.MetroSetLabel_SERV_PURESCR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PURESCR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PURESCR.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_VOICE
        '
        Me.MetroSetSwitch_SERV_VOICE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_VOICE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_VOICE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_VOICE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_VOICE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_VOICE.Location = New System.Drawing.Point(523, 294)
        Me.MetroSetSwitch_SERV_VOICE.Name = "MetroSetSwitch_SERV_VOICE"
        Me.MetroSetSwitch_SERV_VOICE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_VOICE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_VOICE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_VOICE.Switched = False
        Me.MetroSetSwitch_SERV_VOICE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_VOICE.TabIndex = 4930
        Me.MetroSetSwitch_SERV_VOICE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_VOICE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_VOICE, "Enables ED's Voice Chat")
        Me.MetroSetSwitch_SERV_VOICE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_VCCHAT
        '
        Me.MetroSetLabel_SERV_VCCHAT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_VCCHAT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_VCCHAT.Location = New System.Drawing.Point(350, 294)
        Me.MetroSetLabel_SERV_VCCHAT.Name = "MetroSetLabel_SERV_VCCHAT"
        Me.MetroSetLabel_SERV_VCCHAT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_VCCHAT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_VCCHAT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_VCCHAT.TabIndex = 1345
        Me.MetroSetLabel_SERV_VCCHAT.Text = "Voice Chat Enabled Server"
        Me.MetroSetLabel_SERV_VCCHAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_VCCHAT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_VCCHAT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_LIVERY
        '
        Me.MetroSetSwitch_SERV_LIVERY.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_LIVERY.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_LIVERY.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_LIVERY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_LIVERY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_LIVERY.Location = New System.Drawing.Point(210, 563)
        Me.MetroSetSwitch_SERV_LIVERY.Name = "MetroSetSwitch_SERV_LIVERY"
        Me.MetroSetSwitch_SERV_LIVERY.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_LIVERY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_LIVERY.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_LIVERY.Switched = False
        Me.MetroSetSwitch_SERV_LIVERY.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_LIVERY.TabIndex = 4927
        Me.MetroSetSwitch_SERV_LIVERY.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_LIVERY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_LIVERY, "Allows changing aircraft livery")
        Me.MetroSetSwitch_SERV_LIVERY.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_LIV_CHNG
        '
        Me.MetroSetLabel_SERV_LIV_CHNG.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_LIV_CHNG.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_LIV_CHNG.Location = New System.Drawing.Point(21, 564)
        Me.MetroSetLabel_SERV_LIV_CHNG.Name = "MetroSetLabel_SERV_LIV_CHNG"
        Me.MetroSetLabel_SERV_LIV_CHNG.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_LIV_CHNG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_LIV_CHNG.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_LIV_CHNG.TabIndex = 1343
        Me.MetroSetLabel_SERV_LIV_CHNG.Text = "Allow Changing Livery"
        Me.MetroSetLabel_SERV_LIV_CHNG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_LIV_CHNG.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_LIV_CHNG.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_SCRNSHOT
        '
        Me.MetroSetSwitch_SERV_SCRNSHOT.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_SCRNSHOT.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_SCRNSHOT.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_SCRNSHOT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_SCRNSHOT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_SCRNSHOT.Location = New System.Drawing.Point(523, 266)
        Me.MetroSetSwitch_SERV_SCRNSHOT.Name = "MetroSetSwitch_SERV_SCRNSHOT"
        Me.MetroSetSwitch_SERV_SCRNSHOT.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_SCRNSHOT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_SCRNSHOT.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_SCRNSHOT.Switched = False
        Me.MetroSetSwitch_SERV_SCRNSHOT.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_SCRNSHOT.TabIndex = 4929
        Me.MetroSetSwitch_SERV_SCRNSHOT.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_SCRNSHOT.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_SCRNSHOT, "Server can take screenshots of clients")
        Me.MetroSetSwitch_SERV_SCRNSHOT.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_SCRSHT
        '
        Me.MetroSetLabel_SERV_SCRSHT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_SCRSHT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_SCRSHT.Location = New System.Drawing.Point(350, 267)
        Me.MetroSetLabel_SERV_SCRSHT.Name = "MetroSetLabel_SERV_SCRSHT"
        Me.MetroSetLabel_SERV_SCRSHT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_SCRSHT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_SCRSHT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_SCRSHT.TabIndex = 1341
        Me.MetroSetLabel_SERV_SCRSHT.Text = "Server Can Screenshot"
        Me.MetroSetLabel_SERV_SCRSHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_SCRSHT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_SCRSHT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_MSNLOOP
        '
        Me.MetroSetSwitch_SERV_MSNLOOP.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_MSNLOOP.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_MSNLOOP.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_MSNLOOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_MSNLOOP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_MSNLOOP.Location = New System.Drawing.Point(210, 347)
        Me.MetroSetSwitch_SERV_MSNLOOP.Name = "MetroSetSwitch_SERV_MSNLOOP"
        Me.MetroSetSwitch_SERV_MSNLOOP.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_MSNLOOP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_MSNLOOP.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_MSNLOOP.Switched = False
        Me.MetroSetSwitch_SERV_MSNLOOP.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_MSNLOOP.TabIndex = 4920
        Me.MetroSetSwitch_SERV_MSNLOOP.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_MSNLOOP.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_MSNLOOP, "Loops the mission list")
        Me.MetroSetSwitch_SERV_MSNLOOP.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_MISSION_LOOP
        '
        Me.MetroSetLabel_SERV_MISSION_LOOP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_MISSION_LOOP.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_MISSION_LOOP.Location = New System.Drawing.Point(21, 348)
        Me.MetroSetLabel_SERV_MISSION_LOOP.Name = "MetroSetLabel_SERV_MISSION_LOOP"
        Me.MetroSetLabel_SERV_MISSION_LOOP.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_MISSION_LOOP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_MISSION_LOOP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_MISSION_LOOP.TabIndex = 1339
        Me.MetroSetLabel_SERV_MISSION_LOOP.Text = "Mission List Loop"
        Me.MetroSetLabel_SERV_MISSION_LOOP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_MISSION_LOOP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_MISSION_LOOP.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_EXPORT_SENSORS
        '
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Location = New System.Drawing.Point(210, 481)
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Name = "MetroSetSwitch_SERV_EXPORT_SENSORS"
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.Switched = False
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.TabIndex = 4924
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EXPORT_SENSORS, "Allows Sensors Export")
        Me.MetroSetSwitch_SERV_EXPORT_SENSORS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_SENSOR_EXPORT
        '
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Location = New System.Drawing.Point(21, 482)
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Name = "MetroSetLabel_SERV_SENSOR_EXPORT"
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.TabIndex = 1335
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.Text = "Allow Sensors Export"
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_SENSOR_EXPORT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PAUSELOAD
        '
        Me.MetroSetSwitch_SERV_PAUSELOAD.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PAUSELOAD.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PAUSELOAD.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PAUSELOAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PAUSELOAD.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PAUSELOAD.Location = New System.Drawing.Point(210, 293)
        Me.MetroSetSwitch_SERV_PAUSELOAD.Name = "MetroSetSwitch_SERV_PAUSELOAD"
        Me.MetroSetSwitch_SERV_PAUSELOAD.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PAUSELOAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PAUSELOAD.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PAUSELOAD.Switched = False
        Me.MetroSetSwitch_SERV_PAUSELOAD.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PAUSELOAD.TabIndex = 4918
        Me.MetroSetSwitch_SERV_PAUSELOAD.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PAUSELOAD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PAUSELOAD, "Pauses the mission on server load")
        Me.MetroSetSwitch_SERV_PAUSELOAD.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PAUSE_LOAD
        '
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PAUSE_LOAD.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Location = New System.Drawing.Point(21, 294)
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Name = "MetroSetLabel_SERV_PAUSE_LOAD"
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PAUSE_LOAD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PAUSE_LOAD.TabIndex = 1333
        Me.MetroSetLabel_SERV_PAUSE_LOAD.Text = "Pause On Load"
        Me.MetroSetLabel_SERV_PAUSE_LOAD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PAUSE_LOAD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PAUSE_LOAD.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_EXPORT_OBJ
        '
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Location = New System.Drawing.Point(210, 508)
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Name = "MetroSetSwitch_SERV_EXPORT_OBJ"
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.Switched = False
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.TabIndex = 4925
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EXPORT_OBJ, "Allows Object Export")
        Me.MetroSetSwitch_SERV_EXPORT_OBJ.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_OBJ_EXPORT
        '
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_OBJ_EXPORT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Location = New System.Drawing.Point(21, 509)
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Name = "MetroSetLabel_SERV_OBJ_EXPORT"
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_OBJ_EXPORT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_OBJ_EXPORT.TabIndex = 1331
        Me.MetroSetLabel_SERV_OBJ_EXPORT.Text = "Allow Object Export"
        Me.MetroSetLabel_SERV_OBJ_EXPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_OBJ_EXPORT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_OBJ_EXPORT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_EXPORT_SHIP
        '
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Location = New System.Drawing.Point(210, 535)
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Name = "MetroSetSwitch_SERV_EXPORT_SHIP"
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.Switched = False
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.TabIndex = 4926
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_EXPORT_SHIP, "Allows Ownship Export")
        Me.MetroSetSwitch_SERV_EXPORT_SHIP.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_OWNSHIP_EXPORT
        '
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Location = New System.Drawing.Point(21, 536)
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Name = "MetroSetLabel_SERV_OWNSHIP_EXPORT"
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.TabIndex = 1329
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.Text = "Allow Ownship Export"
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_OWNSHIP_EXPORT.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_TAIL
        '
        Me.MetroSetSwitch_SERV_TAIL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_TAIL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_TAIL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_TAIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_TAIL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_TAIL.Location = New System.Drawing.Point(210, 590)
        Me.MetroSetSwitch_SERV_TAIL.Name = "MetroSetSwitch_SERV_TAIL"
        Me.MetroSetSwitch_SERV_TAIL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_TAIL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_TAIL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_TAIL.Switched = False
        Me.MetroSetSwitch_SERV_TAIL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_TAIL.TabIndex = 4928
        Me.MetroSetSwitch_SERV_TAIL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_TAIL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_TAIL, "Allows changing aircraft tail code")
        Me.MetroSetSwitch_SERV_TAIL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_CHNG_TAIL
        '
        Me.MetroSetLabel_SERV_CHNG_TAIL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_CHNG_TAIL.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_CHNG_TAIL.Location = New System.Drawing.Point(21, 591)
        Me.MetroSetLabel_SERV_CHNG_TAIL.Name = "MetroSetLabel_SERV_CHNG_TAIL"
        Me.MetroSetLabel_SERV_CHNG_TAIL.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_CHNG_TAIL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_CHNG_TAIL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_CHNG_TAIL.TabIndex = 1327
        Me.MetroSetLabel_SERV_CHNG_TAIL.Text = "Allow Changing Tail Number"
        Me.MetroSetLabel_SERV_CHNG_TAIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_CHNG_TAIL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_CHNG_TAIL.ThemeName = "MetroLight"
        '
        'MetroSetSwitch_SERV_PURETX
        '
        Me.MetroSetSwitch_SERV_PURETX.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SERV_PURETX.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SERV_PURETX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SERV_PURETX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SERV_PURETX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.IsDerivedStyle = True
        Me.MetroSetSwitch_SERV_PURETX.Location = New System.Drawing.Point(523, 375)
        Me.MetroSetSwitch_SERV_PURETX.Name = "MetroSetSwitch_SERV_PURETX"
        Me.MetroSetSwitch_SERV_PURETX.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SERV_PURETX.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SERV_PURETX.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SERV_PURETX.Switched = False
        Me.MetroSetSwitch_SERV_PURETX.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SERV_PURETX.TabIndex = 4933
        Me.MetroSetSwitch_SERV_PURETX.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SERV_PURETX.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SERV_PURETX, "Requires Clients to have Pure (unmodded textures)")
        Me.MetroSetSwitch_SERV_PURETX.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SERV_PURETXT
        '
        Me.MetroSetLabel_SERV_PURETXT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SERV_PURETXT.IsDerivedStyle = True
        Me.MetroSetLabel_SERV_PURETXT.Location = New System.Drawing.Point(350, 376)
        Me.MetroSetLabel_SERV_PURETXT.Name = "MetroSetLabel_SERV_PURETXT"
        Me.MetroSetLabel_SERV_PURETXT.Size = New System.Drawing.Size(197, 20)
        Me.MetroSetLabel_SERV_PURETXT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SERV_PURETXT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SERV_PURETXT.TabIndex = 1325
        Me.MetroSetLabel_SERV_PURETXT.Text = "Require Pure Textures"
        Me.MetroSetLabel_SERV_PURETXT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SERV_PURETXT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SERV_PURETXT.ThemeName = "MetroLight"

    End Sub

End Class
