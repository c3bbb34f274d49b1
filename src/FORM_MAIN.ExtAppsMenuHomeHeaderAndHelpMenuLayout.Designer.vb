Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart93()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        '
        'EXTERNAL_APPS_MENU_RADIO_HEADER
        '
        EXTERNAL_APPS_MENU_RADIO_HEADER.Name = "EXTERNAL_APPS_MENU_RADIO_HEADER"
        EXTERNAL_APPS_MENU_RADIO_HEADER.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_RADIO_HEADER.Text = "Voice Chat / Radio Communication Applications"
        '
        'EXTERNAL_APPS_MENU_TEAMSPEAK
        '
        EXTERNAL_APPS_MENU_TEAMSPEAK.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE, EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR})
        EXTERNAL_APPS_MENU_TEAMSPEAK.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TEAMSPEAK.Name = "EXTERNAL_APPS_MENU_TEAMSPEAK"
        EXTERNAL_APPS_MENU_TEAMSPEAK.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_TEAMSPEAK.Text = "Team Speak"
        '
        'EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE
        '
        EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.Name = "EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE"
        EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR
        '
        EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR.Name = "EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR"
        EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_SRS
        '
        EXTERNAL_APPS_MENU_SRS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_SRS_BROWSE, EXTERNAL_APPS_MENU_SRS_CLEAR})
        EXTERNAL_APPS_MENU_SRS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_SRS.Name = "EXTERNAL_APPS_MENU_SRS"
        EXTERNAL_APPS_MENU_SRS.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_SRS.Text = "Simple Radio Standalone"
        '
        'EXTERNAL_APPS_MENU_SRS_BROWSE
        '
        EXTERNAL_APPS_MENU_SRS_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_SRS_BROWSE.Name = "EXTERNAL_APPS_MENU_SRS_BROWSE"
        EXTERNAL_APPS_MENU_SRS_BROWSE.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_SRS_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_SRS_CLEAR
        '
        EXTERNAL_APPS_MENU_SRS_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_SRS_CLEAR.Name = "EXTERNAL_APPS_MENU_SRS_CLEAR"
        EXTERNAL_APPS_MENU_SRS_CLEAR.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_SRS_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_SEPARATOR_02
        '
        EXTERNAL_APPS_MENU_SEPARATOR_02.Name = "EXTERNAL_APPS_MENU_SEPARATOR_02"
        EXTERNAL_APPS_MENU_SEPARATOR_02.Size = New System.Drawing.Size(340, 6)
        '
        'EXTERNAL_APPS_MENU_FLIGHT_HEADER
        '
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Enabled = False
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_MANUAL
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Name = "EXTERNAL_APPS_MENU_FLIGHT_HEADER"
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_FLIGHT_HEADER.Text = "Mission and Flight Analysis Applications"
        '
        'EXTERNAL_APPS_MENU_TACVIEW
        '
        EXTERNAL_APPS_MENU_TACVIEW.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_TACVIEW_BROWSE, EXTERNAL_APPS_MENU_TACVIEW_CLEAR, EXTERNAL_APPS_MENU_TACVIEW_32BIT})
        EXTERNAL_APPS_MENU_TACVIEW.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TACVIEW.Name = "EXTERNAL_APPS_MENU_TACVIEW"
        EXTERNAL_APPS_MENU_TACVIEW.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_TACVIEW.Text = "Tacview For DCS World"
        '
        'EXTERNAL_APPS_MENU_TACVIEW_BROWSE
        '
        EXTERNAL_APPS_MENU_TACVIEW_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TACVIEW_BROWSE.Name = "EXTERNAL_APPS_MENU_TACVIEW_BROWSE"
        EXTERNAL_APPS_MENU_TACVIEW_BROWSE.Size = New System.Drawing.Size(215, 22)
        EXTERNAL_APPS_MENU_TACVIEW_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_TACVIEW_CLEAR
        '
        EXTERNAL_APPS_MENU_TACVIEW_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TACVIEW_CLEAR.Name = "EXTERNAL_APPS_MENU_TACVIEW_CLEAR"
        EXTERNAL_APPS_MENU_TACVIEW_CLEAR.Size = New System.Drawing.Size(215, 22)
        EXTERNAL_APPS_MENU_TACVIEW_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_TACVIEW_32BIT
        '
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.Name = "EXTERNAL_APPS_MENU_TACVIEW_32BIT"
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.Size = New System.Drawing.Size(215, 22)
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.Text = "Use 32-bit Tacview binaries"
        '
        'EXTERNAL_APPS_MENU_OLYMPUS
        '
        EXTERNAL_APPS_MENU_OLYMPUS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_OLYMPUS_CLIENT, EXTERNAL_APPS_MENU_OLYMPUS_SERVER, EXTERNAL_APPS_MENU_OLYMPUS_BROWSE, EXTERNAL_APPS_MENU_OLYMPUS_CLEAR})
        EXTERNAL_APPS_MENU_OLYMPUS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_OLYMPUS.Name = "EXTERNAL_APPS_MENU_OLYMPUS"
        EXTERNAL_APPS_MENU_OLYMPUS.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_OLYMPUS.Text = "Olympus for DCS World"
        '
        'EXTERNAL_APPS_MENU_OLYMPUS_CLIENT
        '
        EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Name = "EXTERNAL_APPS_MENU_OLYMPUS_CLIENT"
        EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Text = "Olympus Client"
        '
        'EXTERNAL_APPS_MENU_OLYMPUS_SERVER
        '
        EXTERNAL_APPS_MENU_OLYMPUS_SERVER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Name = "EXTERNAL_APPS_MENU_OLYMPUS_SERVER"
        EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Text = "Olympus Server"
        '
        'EXTERNAL_APPS_MENU_OLYMPUS_BROWSE
        '
        EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.Name = "EXTERNAL_APPS_MENU_OLYMPUS_BROWSE"
        EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_OLYMPUS_CLEAR
        '
        EXTERNAL_APPS_MENU_OLYMPUS_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_OLYMPUS_CLEAR.Name = "EXTERNAL_APPS_MENU_OLYMPUS_CLEAR"
        EXTERNAL_APPS_MENU_OLYMPUS_CLEAR.Size = New System.Drawing.Size(201, 22)
        EXTERNAL_APPS_MENU_OLYMPUS_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_DCSVIEWER
        '
        EXTERNAL_APPS_MENU_DCSVIEWER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_DCSVIEWER_CHECK})
        EXTERNAL_APPS_MENU_DCSVIEWER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_DCSVIEWER.Image = My.Resources.Resources.ICON_SYSTRAY_MODELVWR
        EXTERNAL_APPS_MENU_DCSVIEWER.Name = "EXTERNAL_APPS_MENU_DCSVIEWER"
        EXTERNAL_APPS_MENU_DCSVIEWER.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_DCSVIEWER.Text = "DCS Web Viewer"
        '
        'EXTERNAL_APPS_MENU_DCSVIEWER_CHECK
        '
        EXTERNAL_APPS_MENU_DCSVIEWER_CHECK.Name = "EXTERNAL_APPS_MENU_DCSVIEWER_CHECK"
        EXTERNAL_APPS_MENU_DCSVIEWER_CHECK.Size = New System.Drawing.Size(155, 22)
        EXTERNAL_APPS_MENU_DCSVIEWER_CHECK.Text = "Check Network"
        '
        'EXTERNAL_APPS_MENU_SEPARATOR_03
        '
        EXTERNAL_APPS_MENU_SEPARATOR_03.Name = "EXTERNAL_APPS_MENU_SEPARATOR_03"
        EXTERNAL_APPS_MENU_SEPARATOR_03.Size = New System.Drawing.Size(340, 6)
        '
        'EXTERNAL_APPS_MENU_CUSTOM_HEADER
        '
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Enabled = False
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Name = "EXTERNAL_APPS_MENU_CUSTOM_HEADER"
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUSTOM_HEADER.Text = "Custom / User Applications"
        '
        'EXTERNAL_APPS_MENU_CUS01
        '
        EXTERNAL_APPS_MENU_CUS01.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_CUS01_BROWSE, EXTERNAL_APPS_MENU_CUS01_CLEAR, EXTERNAL_APPS_MENU_CUS01_RENAME, EXTERNAL_APPS_MENU_CUS01_PARAMS, EXTERNAL_APPS_MENU_CUS01_WORKDIR, EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR})
        EXTERNAL_APPS_MENU_CUS01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01.Name = "EXTERNAL_APPS_MENU_CUS01"
        EXTERNAL_APPS_MENU_CUS01.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUS01.Text = "Custom Application #1"
        '
        'EXTERNAL_APPS_MENU_CUS01_BROWSE
        '
        EXTERNAL_APPS_MENU_CUS01_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_BROWSE.Name = "EXTERNAL_APPS_MENU_CUS01_BROWSE"
        EXTERNAL_APPS_MENU_CUS01_BROWSE.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_BROWSE.Text = "Browse / Set application path"
        '
        'EXTERNAL_APPS_MENU_CUS01_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS01_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS01_CLEAR"
        EXTERNAL_APPS_MENU_CUS01_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_CLEAR.Text = "Clear / Reset application path"
        '
        'EXTERNAL_APPS_MENU_CUS01_RENAME
        '
        EXTERNAL_APPS_MENU_CUS01_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_RENAME.Name = "EXTERNAL_APPS_MENU_CUS01_RENAME"
        EXTERNAL_APPS_MENU_CUS01_RENAME.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_RENAME.Text = "Rename application"
        '
        'EXTERNAL_APPS_MENU_CUS01_PARAMS
        '
        EXTERNAL_APPS_MENU_CUS01_PARAMS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_PARAMS.Name = "EXTERNAL_APPS_MENU_CUS01_PARAMS"
        EXTERNAL_APPS_MENU_CUS01_PARAMS.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_PARAMS.Text = "Application launch parameters"
        '
        'EXTERNAL_APPS_MENU_CUS01_WORKDIR
        '
        EXTERNAL_APPS_MENU_CUS01_WORKDIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_WORKDIR.Name = "EXTERNAL_APPS_MENU_CUS01_WORKDIR"
        EXTERNAL_APPS_MENU_CUS01_WORKDIR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_WORKDIR.Text = "Browse / Set working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR"
        EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR.Text = "Clear / Reset working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS02
        '
        EXTERNAL_APPS_MENU_CUS02.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_CUS02_BROWSE, EXTERNAL_APPS_MENU_CUS02_CLEAR, EXTERNAL_APPS_MENU_CUS02_RENAME, EXTERNAL_APPS_MENU_CUS02_PARAMS, EXTERNAL_APPS_MENU_CUS02_WORKDIR, EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR})
        EXTERNAL_APPS_MENU_CUS02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02.Name = "EXTERNAL_APPS_MENU_CUS02"
        EXTERNAL_APPS_MENU_CUS02.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUS02.Text = "Custom Application #2"
        '
        'EXTERNAL_APPS_MENU_CUS02_BROWSE
        '
        EXTERNAL_APPS_MENU_CUS02_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_BROWSE.Name = "EXTERNAL_APPS_MENU_CUS02_BROWSE"
        EXTERNAL_APPS_MENU_CUS02_BROWSE.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_BROWSE.Text = "Browse / Set application path"
        '
        'EXTERNAL_APPS_MENU_CUS02_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS02_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS02_CLEAR"
        EXTERNAL_APPS_MENU_CUS02_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_CLEAR.Text = "Clear / Reset application path"
        '
        'EXTERNAL_APPS_MENU_CUS02_RENAME
        '
        EXTERNAL_APPS_MENU_CUS02_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_RENAME.Name = "EXTERNAL_APPS_MENU_CUS02_RENAME"
        EXTERNAL_APPS_MENU_CUS02_RENAME.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_RENAME.Text = "Rename application"
        '
        'EXTERNAL_APPS_MENU_CUS02_PARAMS
        '
        EXTERNAL_APPS_MENU_CUS02_PARAMS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_PARAMS.Name = "EXTERNAL_APPS_MENU_CUS02_PARAMS"
        EXTERNAL_APPS_MENU_CUS02_PARAMS.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_PARAMS.Text = "Application launch parameters"
        '
        'EXTERNAL_APPS_MENU_CUS02_WORKDIR
        '
        EXTERNAL_APPS_MENU_CUS02_WORKDIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_WORKDIR.Name = "EXTERNAL_APPS_MENU_CUS02_WORKDIR"
        EXTERNAL_APPS_MENU_CUS02_WORKDIR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_WORKDIR.Text = "Browse / Set working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR"
        EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR.Text = "Clear / Reset working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS03
        '
        EXTERNAL_APPS_MENU_CUS03.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_CUS03_BROWSE, EXTERNAL_APPS_MENU_CUS03_CLEAR, EXTERNAL_APPS_MENU_CUS03_RENAME, EXTERNAL_APPS_MENU_CUS03_PARAMS, EXTERNAL_APPS_MENU_CUS03_WORKDIR, EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR})
        EXTERNAL_APPS_MENU_CUS03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03.Name = "EXTERNAL_APPS_MENU_CUS03"
        EXTERNAL_APPS_MENU_CUS03.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUS03.Text = "Custom Application #3"
        '
        'EXTERNAL_APPS_MENU_CUS03_BROWSE
        '
        EXTERNAL_APPS_MENU_CUS03_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_BROWSE.Name = "EXTERNAL_APPS_MENU_CUS03_BROWSE"
        EXTERNAL_APPS_MENU_CUS03_BROWSE.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_BROWSE.Text = "Browse / Set application path"
        '
        'EXTERNAL_APPS_MENU_CUS03_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS03_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS03_CLEAR"
        EXTERNAL_APPS_MENU_CUS03_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_CLEAR.Text = "Clear / Reset application path"
        '
        'EXTERNAL_APPS_MENU_CUS03_RENAME
        '
        EXTERNAL_APPS_MENU_CUS03_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_RENAME.Name = "EXTERNAL_APPS_MENU_CUS03_RENAME"
        EXTERNAL_APPS_MENU_CUS03_RENAME.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_RENAME.Text = "Rename application"
        '
        'EXTERNAL_APPS_MENU_CUS03_PARAMS
        '
        EXTERNAL_APPS_MENU_CUS03_PARAMS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_PARAMS.Name = "EXTERNAL_APPS_MENU_CUS03_PARAMS"
        EXTERNAL_APPS_MENU_CUS03_PARAMS.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_PARAMS.Text = "Application launch parameters"
        '
        'EXTERNAL_APPS_MENU_CUS03_WORKDIR
        '
        EXTERNAL_APPS_MENU_CUS03_WORKDIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_WORKDIR.Name = "EXTERNAL_APPS_MENU_CUS03_WORKDIR"
        EXTERNAL_APPS_MENU_CUS03_WORKDIR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_WORKDIR.Text = "Browse / Set working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR"
        EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR.Text = "Clear / Reset working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS04
        '
        EXTERNAL_APPS_MENU_CUS04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_CUS04_BROWSE, EXTERNAL_APPS_MENU_CUS04_CLEAR, EXTERNAL_APPS_MENU_CUS04_RENAME, EXTERNAL_APPS_MENU_CUS04_PARAMS, EXTERNAL_APPS_MENU_CUS04_WORKDIR, EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR})
        EXTERNAL_APPS_MENU_CUS04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04.Name = "EXTERNAL_APPS_MENU_CUS04"
        EXTERNAL_APPS_MENU_CUS04.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUS04.Text = "Custom Application #4"
        '
        'EXTERNAL_APPS_MENU_CUS04_BROWSE
        '
        EXTERNAL_APPS_MENU_CUS04_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_BROWSE.Name = "EXTERNAL_APPS_MENU_CUS04_BROWSE"
        EXTERNAL_APPS_MENU_CUS04_BROWSE.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_BROWSE.Text = "Browse / Set application path"
        '
        'EXTERNAL_APPS_MENU_CUS04_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS04_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS04_CLEAR"
        EXTERNAL_APPS_MENU_CUS04_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_CLEAR.Text = "Clear / Reset application path"
        '
        'EXTERNAL_APPS_MENU_CUS04_RENAME
        '
        EXTERNAL_APPS_MENU_CUS04_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_RENAME.Name = "EXTERNAL_APPS_MENU_CUS04_RENAME"
        EXTERNAL_APPS_MENU_CUS04_RENAME.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_RENAME.Text = "Rename Application"
        '
        'EXTERNAL_APPS_MENU_CUS04_PARAMS
        '
        EXTERNAL_APPS_MENU_CUS04_PARAMS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_PARAMS.Name = "EXTERNAL_APPS_MENU_CUS04_PARAMS"
        EXTERNAL_APPS_MENU_CUS04_PARAMS.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_PARAMS.Text = "Application launch parameters"
        '
        'EXTERNAL_APPS_MENU_CUS04_WORKDIR
        '
        EXTERNAL_APPS_MENU_CUS04_WORKDIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_WORKDIR.Name = "EXTERNAL_APPS_MENU_CUS04_WORKDIR"
        EXTERNAL_APPS_MENU_CUS04_WORKDIR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_WORKDIR.Text = "Browse / Set working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR"
        EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR.Text = "Clear / Reset working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS05
        '
        EXTERNAL_APPS_MENU_CUS05.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {EXTERNAL_APPS_MENU_CUS05_BROWSE, EXTERNAL_APPS_MENU_CUS05_CLEAR, EXTERNAL_APPS_MENU_CUS05_RENAME, EXTERNAL_APPS_MENU_CUS05_PARAMS, EXTERNAL_APPS_MENU_CUS05_WORKDIR, EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR})
        EXTERNAL_APPS_MENU_CUS05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05.Name = "EXTERNAL_APPS_MENU_CUS05"
        EXTERNAL_APPS_MENU_CUS05.Size = New System.Drawing.Size(343, 22)
        EXTERNAL_APPS_MENU_CUS05.Text = "Custom Application #5"
        '
        'EXTERNAL_APPS_MENU_CUS05_BROWSE
        '
        EXTERNAL_APPS_MENU_CUS05_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_BROWSE.Name = "EXTERNAL_APPS_MENU_CUS05_BROWSE"
        EXTERNAL_APPS_MENU_CUS05_BROWSE.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_BROWSE.Text = "Browse / Set application path"
        '
        'EXTERNAL_APPS_MENU_CUS05_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS05_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS05_CLEAR"
        EXTERNAL_APPS_MENU_CUS05_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_CLEAR.Text = "Clear / Reset application path"
        '
        'EXTERNAL_APPS_MENU_CUS05_RENAME
        '
        EXTERNAL_APPS_MENU_CUS05_RENAME.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_RENAME.Name = "EXTERNAL_APPS_MENU_CUS05_RENAME"
        EXTERNAL_APPS_MENU_CUS05_RENAME.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_RENAME.Text = "Rename application"
        '
        'EXTERNAL_APPS_MENU_CUS05_PARAMS
        '
        EXTERNAL_APPS_MENU_CUS05_PARAMS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_PARAMS.Name = "EXTERNAL_APPS_MENU_CUS05_PARAMS"
        EXTERNAL_APPS_MENU_CUS05_PARAMS.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_PARAMS.Text = "Application launch parameters"
        '
        'EXTERNAL_APPS_MENU_CUS05_WORKDIR
        '
        EXTERNAL_APPS_MENU_CUS05_WORKDIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_WORKDIR.Name = "EXTERNAL_APPS_MENU_CUS05_WORKDIR"
        EXTERNAL_APPS_MENU_CUS05_WORKDIR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_WORKDIR.Text = "Browse / Set working folder path"
        '
        'EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR
        '
        EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR.Name = "EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR"
        EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR.Size = New System.Drawing.Size(247, 22)
        EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR.Text = "Clear / Reset working folder path"
        '
        'HOME_BUILDS
        '
        HOME_BUILDS.BackColor = System.Drawing.Color.White
        HOME_BUILDS.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_BUILDS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_BUILDS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_BUILDS.Location = New System.Drawing.Point(157, 35)
        HOME_BUILDS.Name = "HOME_BUILDS"
        HOME_BUILDS.Size = New System.Drawing.Size(438, 24)
        HOME_BUILDS.TabIndex = 901
        HOME_BUILDS.Text = "Selected Build:"
        TOOLTIPS_MAIN.SetToolTip(HOME_BUILDS, "Click Here to Select a SIM Build")
        HOME_BUILDS.UseVisualStyleBackColor = False
        '
        'HOME_PRESETS
        '
        HOME_PRESETS.BackColor = System.Drawing.Color.White
        HOME_PRESETS.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_PRESETS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_PRESETS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_PRESETS.Location = New System.Drawing.Point(601, 35)
        HOME_PRESETS.Name = "HOME_PRESETS"
        HOME_PRESETS.Size = New System.Drawing.Size(227, 24)
        HOME_PRESETS.TabIndex = 902
        HOME_PRESETS.Text = "Selected Preset:"
        TOOLTIPS_MAIN.SetToolTip(HOME_PRESETS, "Click Here to Select a Prseset")
        HOME_PRESETS.UseVisualStyleBackColor = False
        '
        'HOME_ELAPSED_SIM_LABEL
        '
        HOME_ELAPSED_SIM_LABEL.AutoSize = True
        HOME_ELAPSED_SIM_LABEL.BackColor = System.Drawing.Color.Transparent
        HOME_ELAPSED_SIM_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_ELAPSED_SIM_LABEL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_ELAPSED_SIM_LABEL.Location = New System.Drawing.Point(834, 46)
        HOME_ELAPSED_SIM_LABEL.Name = "HOME_ELAPSED_SIM_LABEL"
        HOME_ELAPSED_SIM_LABEL.Size = New System.Drawing.Size(176, 15)
        HOME_ELAPSED_SIM_LABEL.TabIndex = 1121
        HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 0 sec"
        TOOLTIPS_MAIN.SetToolTip(HOME_ELAPSED_SIM_LABEL, "SIM Status Elapsed Time")
        '
        'HOME_SIM_STATUS
        '
        HOME_SIM_STATUS.AutoSize = True
        HOME_SIM_STATUS.BackColor = System.Drawing.Color.Transparent
        HOME_SIM_STATUS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_SIM_STATUS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_SIM_STATUS.Location = New System.Drawing.Point(834, 32)
        HOME_SIM_STATUS.Name = "HOME_SIM_STATUS"
        HOME_SIM_STATUS.Size = New System.Drawing.Size(97, 15)
        HOME_SIM_STATUS.TabIndex = 1120
        HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
        TOOLTIPS_MAIN.SetToolTip(HOME_SIM_STATUS, "SIM Status")
        '
        'HOME_ELAPSED_APP
        '
        HOME_ELAPSED_APP.AutoSize = True
        HOME_ELAPSED_APP.BackColor = System.Drawing.Color.Transparent
        HOME_ELAPSED_APP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HOME_ELAPSED_APP.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_ELAPSED_APP.Location = New System.Drawing.Point(1088, 46)
        HOME_ELAPSED_APP.Name = "HOME_ELAPSED_APP"
        HOME_ELAPSED_APP.Size = New System.Drawing.Size(176, 15)
        HOME_ELAPSED_APP.TabIndex = 1137
        HOME_ELAPSED_APP.Text = "Elapsed Time: 0 hr : 0 min : 0 sec"
        TOOLTIPS_MAIN.SetToolTip(HOME_ELAPSED_APP, "App Status Elapsed Time")
        '
        'HOME_APP_STATUS
        '
        HOME_APP_STATUS.AutoSize = True
        HOME_APP_STATUS.BackColor = System.Drawing.Color.Transparent
        HOME_APP_STATUS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_APP_STATUS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_APP_STATUS.Location = New System.Drawing.Point(1088, 32)
        HOME_APP_STATUS.Name = "HOME_APP_STATUS"
        HOME_APP_STATUS.Size = New System.Drawing.Size(99, 15)
        HOME_APP_STATUS.TabIndex = 1136
        HOME_APP_STATUS.Text = "APP STATUS: IDLE"
        TOOLTIPS_MAIN.SetToolTip(HOME_APP_STATUS, "App Status")
        '
        'HOME_CLOSE_BUTTON
        '
        HOME_CLOSE_BUTTON.BackColor = System.Drawing.Color.Transparent
        HOME_CLOSE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        HOME_CLOSE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_CLOSE_BUTTON.FlatAppearance.BorderSize = 0
        HOME_CLOSE_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        HOME_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        HOME_CLOSE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_CLOSE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 22.0!)
        HOME_CLOSE_BUTTON.ForeColor = System.Drawing.Color.Black
        HOME_CLOSE_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_CLOSE_BUTTON.Location = New System.Drawing.Point(1368, 0)
        HOME_CLOSE_BUTTON.Name = "HOME_CLOSE_BUTTON"
        HOME_CLOSE_BUTTON.Size = New System.Drawing.Size(32, 32)
        HOME_CLOSE_BUTTON.TabIndex = 907
        HOME_CLOSE_BUTTON.Text = "×"
        TOOLTIPS_MAIN.SetToolTip(HOME_CLOSE_BUTTON, "Save Settings and Close App")
        HOME_CLOSE_BUTTON.UseCompatibleTextRendering = True
        HOME_CLOSE_BUTTON.UseVisualStyleBackColor = False
        '
        'HOME_MINIMIZE_BUTTON
        '
        HOME_MINIMIZE_BUTTON.BackColor = System.Drawing.Color.Transparent
        HOME_MINIMIZE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        HOME_MINIMIZE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_MINIMIZE_BUTTON.FlatAppearance.BorderSize = 0
        HOME_MINIMIZE_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        HOME_MINIMIZE_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        HOME_MINIMIZE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_MINIMIZE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        HOME_MINIMIZE_BUTTON.ForeColor = System.Drawing.Color.Black
        HOME_MINIMIZE_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_MINIMIZE_BUTTON.Location = New System.Drawing.Point(1304, 0)
        HOME_MINIMIZE_BUTTON.Name = "HOME_MINIMIZE_BUTTON"
        HOME_MINIMIZE_BUTTON.Size = New System.Drawing.Size(32, 32)
        HOME_MINIMIZE_BUTTON.TabIndex = 905
        HOME_MINIMIZE_BUTTON.Text = "_"
        TOOLTIPS_MAIN.SetToolTip(HOME_MINIMIZE_BUTTON, "Minimize App to Taskbar or System Tray")
        HOME_MINIMIZE_BUTTON.UseCompatibleTextRendering = True
        HOME_MINIMIZE_BUTTON.UseVisualStyleBackColor = False
        '
        'HOME_ELAPSED_MODELVIEWER_LABEL
        '
        HOME_ELAPSED_MODELVIEWER_LABEL.AutoSize = True
        HOME_ELAPSED_MODELVIEWER_LABEL.BackColor = System.Drawing.Color.Transparent
        HOME_ELAPSED_MODELVIEWER_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_ELAPSED_MODELVIEWER_LABEL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_ELAPSED_MODELVIEWER_LABEL.Location = New System.Drawing.Point(834, 46)
        HOME_ELAPSED_MODELVIEWER_LABEL.Name = "HOME_ELAPSED_MODELVIEWER_LABEL"
        HOME_ELAPSED_MODELVIEWER_LABEL.Size = New System.Drawing.Size(176, 15)
        HOME_ELAPSED_MODELVIEWER_LABEL.TabIndex = 1413
        HOME_ELAPSED_MODELVIEWER_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 0 sec"
        TOOLTIPS_MAIN.SetToolTip(HOME_ELAPSED_MODELVIEWER_LABEL, "SIM Status Elapsed Time")
        HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
        '
        'HOME_ELAPSED_UPDATER_LABEL
        '
        HOME_ELAPSED_UPDATER_LABEL.AutoSize = True
        HOME_ELAPSED_UPDATER_LABEL.BackColor = System.Drawing.Color.Transparent
        HOME_ELAPSED_UPDATER_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_ELAPSED_UPDATER_LABEL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_ELAPSED_UPDATER_LABEL.Location = New System.Drawing.Point(834, 46)
        HOME_ELAPSED_UPDATER_LABEL.Name = "HOME_ELAPSED_UPDATER_LABEL"
        HOME_ELAPSED_UPDATER_LABEL.Size = New System.Drawing.Size(176, 15)
        HOME_ELAPSED_UPDATER_LABEL.TabIndex = 1414
        HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 0 sec"
        TOOLTIPS_MAIN.SetToolTip(HOME_ELAPSED_UPDATER_LABEL, "SIM Status Elapsed Time")
        HOME_ELAPSED_UPDATER_LABEL.Visible = False
        '
        'HOME_MINI_BUTTON
        '
        HOME_MINI_BUTTON.BackColor = System.Drawing.Color.Transparent
        HOME_MINI_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        HOME_MINI_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_MINI_BUTTON.FlatAppearance.BorderSize = 0
        HOME_MINI_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        HOME_MINI_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        HOME_MINI_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_MINI_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        HOME_MINI_BUTTON.ForeColor = System.Drawing.Color.Black
        HOME_MINI_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_MINI_BUTTON.Location = New System.Drawing.Point(1336, 0)
        HOME_MINI_BUTTON.Name = "HOME_MINI_BUTTON"
        HOME_MINI_BUTTON.Size = New System.Drawing.Size(32, 32)
        HOME_MINI_BUTTON.TabIndex = 906
        HOME_MINI_BUTTON.Text = "▐"
        TOOLTIPS_MAIN.SetToolTip(HOME_MINI_BUTTON, "Toggle to Mini UI")
        HOME_MINI_BUTTON.UseCompatibleTextRendering = True
        HOME_MINI_BUTTON.UseVisualStyleBackColor = False
        '
        'HOME_HELP_BUTTON
        '
        HOME_HELP_BUTTON.BackColor = System.Drawing.Color.Transparent
        HOME_HELP_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        HOME_HELP_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_HELP_BUTTON.FlatAppearance.BorderSize = 0
        HOME_HELP_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        HOME_HELP_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        HOME_HELP_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_HELP_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        HOME_HELP_BUTTON.ForeColor = System.Drawing.Color.Black
        HOME_HELP_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_HELP_BUTTON.Location = New System.Drawing.Point(1272, 0)
        HOME_HELP_BUTTON.Name = "HOME_HELP_BUTTON"
        HOME_HELP_BUTTON.Size = New System.Drawing.Size(32, 32)
        HOME_HELP_BUTTON.TabIndex = 904
        HOME_HELP_BUTTON.Text = "?"
        HOME_HELP_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TOOLTIPS_MAIN.SetToolTip(HOME_HELP_BUTTON, "Open Help Menu")
        HOME_HELP_BUTTON.UseCompatibleTextRendering = True
        HOME_HELP_BUTTON.UseVisualStyleBackColor = False
        '
        'HOME_USER_SETTINGS_BUTTON
        '
        HOME_USER_SETTINGS_BUTTON.BackColor = System.Drawing.Color.Transparent
        HOME_USER_SETTINGS_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        HOME_USER_SETTINGS_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        HOME_USER_SETTINGS_BUTTON.FlatAppearance.BorderSize = 0
        HOME_USER_SETTINGS_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        HOME_USER_SETTINGS_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        HOME_USER_SETTINGS_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        HOME_USER_SETTINGS_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        HOME_USER_SETTINGS_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_USER_SETTINGS_BUTTON.Location = New System.Drawing.Point(1240, 0)
        HOME_USER_SETTINGS_BUTTON.Name = "HOME_USER_SETTINGS_BUTTON"
        HOME_USER_SETTINGS_BUTTON.Size = New System.Drawing.Size(32, 32)
        HOME_USER_SETTINGS_BUTTON.TabIndex = 903
        HOME_USER_SETTINGS_BUTTON.Text = "☼"
        TOOLTIPS_MAIN.SetToolTip(HOME_USER_SETTINGS_BUTTON, "Open User Settings Management Menu")
        HOME_USER_SETTINGS_BUTTON.UseVisualStyleBackColor = False
        '
        'HOME_PROGRESS_PERCENT
        '
        HOME_PROGRESS_PERCENT.AutoSize = True
        HOME_PROGRESS_PERCENT.BackColor = System.Drawing.Color.Transparent
        HOME_PROGRESS_PERCENT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        HOME_PROGRESS_PERCENT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_PROGRESS_PERCENT.Location = New System.Drawing.Point(1190, 9)
        HOME_PROGRESS_PERCENT.Name = "HOME_PROGRESS_PERCENT"
        HOME_PROGRESS_PERCENT.Size = New System.Drawing.Size(35, 15)
        HOME_PROGRESS_PERCENT.TabIndex = 9910
        HOME_PROGRESS_PERCENT.Text = "100%"
        TOOLTIPS_MAIN.SetToolTip(HOME_PROGRESS_PERCENT, "Progress %")
        '
        'HOME_LOG_TEXTBOX_LARGE
        '
        HOME_LOG_TEXTBOX_LARGE.BorderStyle = System.Windows.Forms.BorderStyle.None
        HOME_LOG_TEXTBOX_LARGE.Font = New System.Drawing.Font("Consolas", 7.0!)
        HOME_LOG_TEXTBOX_LARGE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        HOME_LOG_TEXTBOX_LARGE.Location = New System.Drawing.Point(688, 550)
        HOME_LOG_TEXTBOX_LARGE.Multiline = True
        HOME_LOG_TEXTBOX_LARGE.Name = "HOME_LOG_TEXTBOX_LARGE"
        HOME_LOG_TEXTBOX_LARGE.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        HOME_LOG_TEXTBOX_LARGE.Size = New System.Drawing.Size(680, 208)
        HOME_LOG_TEXTBOX_LARGE.TabIndex = 9953
        HOME_LOG_TEXTBOX_LARGE.TabStop = False
        TOOLTIPS_MAIN.SetToolTip(HOME_LOG_TEXTBOX_LARGE, "Console / Log, Right click for more options.")
        HOME_LOG_TEXTBOX_LARGE.Visible = False
        HOME_LOG_TEXTBOX_LARGE.WordWrap = False
        '
        'MODULES_UNLISTED_CHECKBOX
        '
        MODULES_UNLISTED_CHECKBOX.BackColor = System.Drawing.Color.Transparent
        MODULES_UNLISTED_CHECKBOX.BackgroundColor = System.Drawing.Color.White
        MODULES_UNLISTED_CHECKBOX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        MODULES_UNLISTED_CHECKBOX.Checked = False
        MODULES_UNLISTED_CHECKBOX.CheckSignColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        MODULES_UNLISTED_CHECKBOX.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        MODULES_UNLISTED_CHECKBOX.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_UNLISTED_CHECKBOX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        MODULES_UNLISTED_CHECKBOX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        MODULES_UNLISTED_CHECKBOX.IsDerivedStyle = True
        MODULES_UNLISTED_CHECKBOX.Location = New System.Drawing.Point(670, 377)
        MODULES_UNLISTED_CHECKBOX.Name = "MODULES_UNLISTED_CHECKBOX"
        MODULES_UNLISTED_CHECKBOX.SignStyle = MetroSet_UI.Enums.SignStyle.Sign
        MODULES_UNLISTED_CHECKBOX.Size = New System.Drawing.Size(17, 16)
        MODULES_UNLISTED_CHECKBOX.Style = MetroSet_UI.Enums.Style.Light
        MODULES_UNLISTED_CHECKBOX.StyleManager = STYLE_MANAGER_MAIN
        MODULES_UNLISTED_CHECKBOX.TabIndex = 9954
        MODULES_UNLISTED_CHECKBOX.TabStop = False
        MODULES_UNLISTED_CHECKBOX.ThemeAuthor = "Narwin"
        MODULES_UNLISTED_CHECKBOX.ThemeName = "MetroLight"
        TOOLTIPS_MAIN.SetToolTip(MODULES_UNLISTED_CHECKBOX, "Select Module for Multiple Modules Install / Uninstall")
        '
        'MODULES_UNLISTED_INSTALL_BUTTON
        '
        MODULES_UNLISTED_INSTALL_BUTTON.BackColor = System.Drawing.Color.White
        MODULES_UNLISTED_INSTALL_BUTTON.BackgroundImage = CType(resources.GetObject("MODULES_UNLISTED_INSTALL_BUTTON.BackgroundImage"), System.Drawing.Image)
        MODULES_UNLISTED_INSTALL_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_UNLISTED_INSTALL_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_UNLISTED_INSTALL_BUTTON.FlatAppearance.BorderSize = 0
        MODULES_UNLISTED_INSTALL_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_UNLISTED_INSTALL_BUTTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_UNLISTED_INSTALL_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_UNLISTED_INSTALL_BUTTON.Location = New System.Drawing.Point(693, 377)
        MODULES_UNLISTED_INSTALL_BUTTON.Name = "MODULES_UNLISTED_INSTALL_BUTTON"
        MODULES_UNLISTED_INSTALL_BUTTON.Size = New System.Drawing.Size(16, 16)
        MODULES_UNLISTED_INSTALL_BUTTON.TabIndex = 9955
        MODULES_UNLISTED_INSTALL_BUTTON.TabStop = False
        MODULES_UNLISTED_INSTALL_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_UNLISTED_INSTALL_BUTTON, "Install Module")
        MODULES_UNLISTED_INSTALL_BUTTON.UseVisualStyleBackColor = False
        '
        'MODULES_UNLISTED_UNINSTALL_BUTTON
        '
        MODULES_UNLISTED_UNINSTALL_BUTTON.BackColor = System.Drawing.Color.White
        MODULES_UNLISTED_UNINSTALL_BUTTON.BackgroundImage = CType(resources.GetObject("MODULES_UNLISTED_UNINSTALL_BUTTON.BackgroundImage"), System.Drawing.Image)
        MODULES_UNLISTED_UNINSTALL_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        MODULES_UNLISTED_UNINSTALL_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        MODULES_UNLISTED_UNINSTALL_BUTTON.FlatAppearance.BorderSize = 0
        MODULES_UNLISTED_UNINSTALL_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        MODULES_UNLISTED_UNINSTALL_BUTTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MODULES_UNLISTED_UNINSTALL_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MODULES_UNLISTED_UNINSTALL_BUTTON.Location = New System.Drawing.Point(715, 377)
        MODULES_UNLISTED_UNINSTALL_BUTTON.Name = "MODULES_UNLISTED_UNINSTALL_BUTTON"
        MODULES_UNLISTED_UNINSTALL_BUTTON.Size = New System.Drawing.Size(16, 16)
        MODULES_UNLISTED_UNINSTALL_BUTTON.TabIndex = 9956
        MODULES_UNLISTED_UNINSTALL_BUTTON.TabStop = False
        MODULES_UNLISTED_UNINSTALL_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        TOOLTIPS_MAIN.SetToolTip(MODULES_UNLISTED_UNINSTALL_BUTTON, "Uninstall Module")
        MODULES_UNLISTED_UNINSTALL_BUTTON.UseVisualStyleBackColor = False
        '
        'HELP_MENU
        '
        HELP_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        HELP_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {HELP_MENU_LABEL, HELP_MENU_SEPARATOR_000, HELP_MENU_MANUAL, HELP_MENU_SEPARATOR_001, HELP_MENU_VIDEO_00, HELP_MENU_VIDEO_01, HELP_MENU_SEPARATOR_002})
        HELP_MENU.Name = "ContextMenuStrip_HELP"
        HELP_MENU.Size = New System.Drawing.Size(207, 110)
        '
        'HELP_MENU_LABEL
        '
        HELP_MENU_LABEL.Enabled = False
        HELP_MENU_LABEL.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HELP_MENU_LABEL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_LABEL.Image = My.Resources.Resources.ICON_SYSTRAY_HELP
        HELP_MENU_LABEL.Name = "HELP_MENU_LABEL"
        HELP_MENU_LABEL.Size = New System.Drawing.Size(206, 22)
        HELP_MENU_LABEL.Text = "Help Menu"
        '
        'HELP_MENU_SEPARATOR_000
        '
        HELP_MENU_SEPARATOR_000.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_SEPARATOR_000.Name = "HELP_MENU_SEPARATOR_000"
        HELP_MENU_SEPARATOR_000.Size = New System.Drawing.Size(203, 6)
        '
        'HELP_MENU_MANUAL
        '
        HELP_MENU_MANUAL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_MANUAL.Image = My.Resources.Resources.ICON_SYSTRAY_MANUAL
        HELP_MENU_MANUAL.Name = "HELP_MENU_MANUAL"
        HELP_MENU_MANUAL.Size = New System.Drawing.Size(206, 22)
        HELP_MENU_MANUAL.Text = "Online Manual"
        '
        'HELP_MENU_SEPARATOR_001
        '
        HELP_MENU_SEPARATOR_001.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_SEPARATOR_001.Name = "HELP_MENU_SEPARATOR_001"
        HELP_MENU_SEPARATOR_001.Size = New System.Drawing.Size(203, 6)
        '
        'HELP_MENU_VIDEO_00
        '
        HELP_MENU_VIDEO_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_VIDEO_00.Image = My.Resources.Resources.ICON_SYSTRAY_VIDEO
        HELP_MENU_VIDEO_00.Name = "HELP_MENU_VIDEO_00"
        HELP_MENU_VIDEO_00.Size = New System.Drawing.Size(206, 22)
        HELP_MENU_VIDEO_00.Text = "Video Overview"
        '
        'HELP_MENU_VIDEO_01
        '
        HELP_MENU_VIDEO_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        HELP_MENU_VIDEO_01.Image = My.Resources.Resources.ICON_SYSTRAY_VIDEO
        HELP_MENU_VIDEO_01.Name = "HELP_MENU_VIDEO_01"
        HELP_MENU_VIDEO_01.Size = New System.Drawing.Size(206, 22)
        HELP_MENU_VIDEO_01.Text = "Video Guide: Initial Setup"
        '
        'HELP_MENU_SEPARATOR_002
        '
        HELP_MENU_SEPARATOR_002.Name = "HELP_MENU_SEPARATOR_002"
        HELP_MENU_SEPARATOR_002.Size = New System.Drawing.Size(203, 6)
        '
        'ERROR_PROVIDER_MAIN
        '
        ERROR_PROVIDER_MAIN.ContainerControl = Me
        '
        'FILE_SYSTEM_WATCHER_MAIN
        '
        FILE_SYSTEM_WATCHER_MAIN.EnableRaisingEvents = True
        FILE_SYSTEM_WATCHER_MAIN.SynchronizingObject = Me
        '
        'FILE_DIALOG_MAIN
        '
        FILE_DIALOG_MAIN.FileName = "OpenFileDialog1"
        '
        'HOME_PROGRESS_BAR_01
        '
        HOME_PROGRESS_BAR_01.BackgroundColor = System.Drawing.Color.Transparent
        HOME_PROGRESS_BAR_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        HOME_PROGRESS_BAR_01.DisabledBackColor = System.Drawing.Color.Transparent
        HOME_PROGRESS_BAR_01.DisabledBorderColor = System.Drawing.Color.Transparent
        HOME_PROGRESS_BAR_01.DisabledProgressColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        HOME_PROGRESS_BAR_01.IsDerivedStyle = False
        HOME_PROGRESS_BAR_01.Location = New System.Drawing.Point(1094, 14)
        HOME_PROGRESS_BAR_01.Maximum = 100
        HOME_PROGRESS_BAR_01.Minimum = 0
        HOME_PROGRESS_BAR_01.Name = "HOME_PROGRESS_BAR_01"
        HOME_PROGRESS_BAR_01.Orientation = MetroSet_UI.Enums.ProgressOrientation.Horizontal
        HOME_PROGRESS_BAR_01.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        HOME_PROGRESS_BAR_01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        HOME_PROGRESS_BAR_01.Size = New System.Drawing.Size(93, 5)
        HOME_PROGRESS_BAR_01.Style = MetroSet_UI.Enums.Style.Light
    End Sub

End Class
