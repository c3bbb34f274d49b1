Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart92()
        '
        'SYSTEM_TRAY_SRV_PROCESSES
        '
        Me.SYSTEM_TRAY_SRV_PROCESSES.DropDown = Me.PROCESSES_SRV_MENU
        Me.SYSTEM_TRAY_SRV_PROCESSES.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_SRV_PROCESSES.Image = My.Resources.Resources.ICON_SYSTRAY_SERVER
        Me.SYSTEM_TRAY_SRV_PROCESSES.Name = "SYSTEM_TRAY_SRV_PROCESSES"
        Me.SYSTEM_TRAY_SRV_PROCESSES.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_SRV_PROCESSES.Text = "CLOSE DEDICATED SERVER PROCESSES:"
        '
        'PROCESSES_SRV_MENU
        '
        Me.PROCESSES_SRV_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PROCESSES_SRV_MENU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROCESSES_SRV_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_SERVER_HEADER, Me.PROCESSES_SERVER_SEPARATOR_01, Me.PROCESSES_SERVER_SLOT1, Me.PROCESSES_SERVER_SLOT2, Me.PROCESSES_SERVER_SLOT3, Me.PROCESSES_SERVER_SLOT4, Me.PROCESSES_SERVER_SLOT5, Me.PROCESSES_SERVER_SLOT6, Me.PROCESSES_SERVER_SLOT7, Me.PROCESSES_SERVER_SLOT8, Me.PROCESSES_SERVER_SLOT9, Me.PROCESSES_SERVER_SLOT10, Me.PROCESSES_SERVER_SLOT11, Me.PROCESSES_SERVER_SLOT12, Me.PROCESSES_SERVER_EXTSRC, Me.PROCESSES_SERVER_NONE, Me.PROCESSES_SERVER_SEPARATOR_02, Me.PROCESSES_SERVER_RESCAN})
        Me.PROCESSES_SRV_MENU.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.PROCESSES_SRV_MENU.OwnerItem = Me.SYSTEM_TRAY_SRV_PROCESSES
        Me.PROCESSES_SRV_MENU.Size = New System.Drawing.Size(309, 368)
        '
        'PROCESSES_SERVER_HEADER
        '
        Me.PROCESSES_SERVER_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROCESSES_SERVER_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_SERVER_HEADER.Name = "PROCESSES_SERVER_HEADER"
        Me.PROCESSES_SERVER_HEADER.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_HEADER.Text = "Running Server Processes"
        '
        'PROCESSES_SERVER_SEPARATOR_01
        '
        Me.PROCESSES_SERVER_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SEPARATOR_01.Name = "PROCESSES_SERVER_SEPARATOR_01"
        Me.PROCESSES_SERVER_SEPARATOR_01.Size = New System.Drawing.Size(305, 6)
        '
        'PROCESSES_SERVER_SLOT1
        '
        Me.PROCESSES_SERVER_SLOT1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT1.Name = "PROCESSES_SERVER_SLOT1"
        Me.PROCESSES_SERVER_SLOT1.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT1.Text = "SLOT 01 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT1.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT2
        '
        Me.PROCESSES_SERVER_SLOT2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT2.Name = "PROCESSES_SERVER_SLOT2"
        Me.PROCESSES_SERVER_SLOT2.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT2.Text = "SLOT 02 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT2.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT3
        '
        Me.PROCESSES_SERVER_SLOT3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT3.Name = "PROCESSES_SERVER_SLOT3"
        Me.PROCESSES_SERVER_SLOT3.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT3.Text = "SLOT 03 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT3.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT4
        '
        Me.PROCESSES_SERVER_SLOT4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT4.Name = "PROCESSES_SERVER_SLOT4"
        Me.PROCESSES_SERVER_SLOT4.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT4.Text = "SLOT 04 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT4.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT5
        '
        Me.PROCESSES_SERVER_SLOT5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT5.Name = "PROCESSES_SERVER_SLOT5"
        Me.PROCESSES_SERVER_SLOT5.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT5.Text = "SLOT 05 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT5.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT6
        '
        Me.PROCESSES_SERVER_SLOT6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT6.Name = "PROCESSES_SERVER_SLOT6"
        Me.PROCESSES_SERVER_SLOT6.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT6.Text = "SLOT 06 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT6.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT7
        '
        Me.PROCESSES_SERVER_SLOT7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT7.Name = "PROCESSES_SERVER_SLOT7"
        Me.PROCESSES_SERVER_SLOT7.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT7.Text = "SLOT 07 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT7.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT8
        '
        Me.PROCESSES_SERVER_SLOT8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT8.Name = "PROCESSES_SERVER_SLOT8"
        Me.PROCESSES_SERVER_SLOT8.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT8.Text = "SLOT 08 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT8.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT9
        '
        Me.PROCESSES_SERVER_SLOT9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT9.Name = "PROCESSES_SERVER_SLOT9"
        Me.PROCESSES_SERVER_SLOT9.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT9.Text = "SLOT 09 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT9.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT10
        '
        Me.PROCESSES_SERVER_SLOT10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT10.Name = "PROCESSES_SERVER_SLOT10"
        Me.PROCESSES_SERVER_SLOT10.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT10.Text = "SLOT 10 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT10.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT11
        '
        Me.PROCESSES_SERVER_SLOT11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT11.Name = "PROCESSES_SERVER_SLOT11"
        Me.PROCESSES_SERVER_SLOT11.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT11.Text = "SLOT 11 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT11.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_SLOT12
        '
        Me.PROCESSES_SERVER_SLOT12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SLOT12.Name = "PROCESSES_SERVER_SLOT12"
        Me.PROCESSES_SERVER_SLOT12.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_SLOT12.Text = "SLOT 12 - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_SLOT12.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_EXTSRC
        '
        Me.PROCESSES_SERVER_EXTSRC.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_EXTSRC.Name = "PROCESSES_SERVER_EXTSRC"
        Me.PROCESSES_SERVER_EXTSRC.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_EXTSRC.Text = "EXT SOURCE - RUNNING SRV PROCESS"
        Me.PROCESSES_SERVER_EXTSRC.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_SERVER_NONE
        '
        Me.PROCESSES_SERVER_NONE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_NONE.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_SERVER_NONE.Name = "PROCESSES_SERVER_NONE"
        Me.PROCESSES_SERVER_NONE.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_NONE.Text = "- No Server Processes Running"
        '
        'PROCESSES_SERVER_SEPARATOR_02
        '
        Me.PROCESSES_SERVER_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_SEPARATOR_02.Name = "PROCESSES_SERVER_SEPARATOR_02"
        Me.PROCESSES_SERVER_SEPARATOR_02.Size = New System.Drawing.Size(305, 6)
        '
        'PROCESSES_SERVER_RESCAN
        '
        Me.PROCESSES_SERVER_RESCAN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_SERVER_RESCAN.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.PROCESSES_SERVER_RESCAN.Name = "PROCESSES_SERVER_RESCAN"
        Me.PROCESSES_SERVER_RESCAN.Size = New System.Drawing.Size(308, 22)
        Me.PROCESSES_SERVER_RESCAN.Text = "Rescan Server Processes"
        '
        'SYSTEM_TRAY_UPD_PROCESSES
        '
        Me.SYSTEM_TRAY_UPD_PROCESSES.DropDown = Me.PROCESSES_UPD_MENU
        Me.SYSTEM_TRAY_UPD_PROCESSES.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_UPD_PROCESSES.Image = My.Resources.Resources.ICON_SYSTRAY_DOWNLOAD
        Me.SYSTEM_TRAY_UPD_PROCESSES.Name = "SYSTEM_TRAY_UPD_PROCESSES"
        Me.SYSTEM_TRAY_UPD_PROCESSES.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_UPD_PROCESSES.Text = "CLOSE ED UPDATER PROCESSES:"
        '
        'PROCESSES_UPD_MENU
        '
        Me.PROCESSES_UPD_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PROCESSES_UPD_MENU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROCESSES_UPD_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_UPD_HEADER, Me.PROCESSES_UPD_SEPARATOR_01, Me.PROCESSES_UPD_SLOT1, Me.PROCESSES_UPD_SLOT2, Me.PROCESSES_UPD_SLOT3, Me.PROCESSES_UPD_SLOT4, Me.PROCESSES_UPD_SLOT5, Me.PROCESSES_UPD_SLOT6, Me.PROCESSES_UPD_SLOT7, Me.PROCESSES_UPD_SLOT8, Me.PROCESSES_UPD_SLOT9, Me.PROCESSES_UPD_SLOT10, Me.PROCESSES_UPD_SLOT11, Me.PROCESSES_UPD_SLOT12, Me.PROCESSES_UPD_EXTSRC, Me.PROCESSES_UPD_NONE, Me.PROCESSES_UPD_SEPARATOR_02, Me.PROCESSES_UPD_RESCAN})
        Me.PROCESSES_UPD_MENU.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.PROCESSES_UPD_MENU.OwnerItem = Me.SYSTEM_TRAY_UPD_PROCESSES
        Me.PROCESSES_UPD_MENU.Size = New System.Drawing.Size(311, 368)
        '
        'PROCESSES_UPD_HEADER
        '
        Me.PROCESSES_UPD_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_UPD_HEADER.Name = "PROCESSES_UPD_HEADER"
        Me.PROCESSES_UPD_HEADER.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_HEADER.Text = "Running Updater Processes"
        '
        'PROCESSES_UPD_SEPARATOR_01
        '
        Me.PROCESSES_UPD_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SEPARATOR_01.Name = "PROCESSES_UPD_SEPARATOR_01"
        Me.PROCESSES_UPD_SEPARATOR_01.Size = New System.Drawing.Size(307, 6)
        '
        'PROCESSES_UPD_SLOT1
        '
        Me.PROCESSES_UPD_SLOT1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT1.Name = "PROCESSES_UPD_SLOT1"
        Me.PROCESSES_UPD_SLOT1.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT1.Text = "SLOT 01 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT1.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT2
        '
        Me.PROCESSES_UPD_SLOT2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT2.Name = "PROCESSES_UPD_SLOT2"
        Me.PROCESSES_UPD_SLOT2.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT2.Text = "SLOT 02 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT2.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT3
        '
        Me.PROCESSES_UPD_SLOT3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT3.Name = "PROCESSES_UPD_SLOT3"
        Me.PROCESSES_UPD_SLOT3.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT3.Text = "SLOT 03 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT3.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT4
        '
        Me.PROCESSES_UPD_SLOT4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT4.Name = "PROCESSES_UPD_SLOT4"
        Me.PROCESSES_UPD_SLOT4.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT4.Text = "SLOT 04 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT4.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT5
        '
        Me.PROCESSES_UPD_SLOT5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT5.Name = "PROCESSES_UPD_SLOT5"
        Me.PROCESSES_UPD_SLOT5.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT5.Text = "SLOT 05 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT5.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT6
        '
        Me.PROCESSES_UPD_SLOT6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT6.Name = "PROCESSES_UPD_SLOT6"
        Me.PROCESSES_UPD_SLOT6.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT6.Text = "SLOT 06 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT6.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT7
        '
        Me.PROCESSES_UPD_SLOT7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT7.Name = "PROCESSES_UPD_SLOT7"
        Me.PROCESSES_UPD_SLOT7.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT7.Text = "SLOT 07 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT7.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT8
        '
        Me.PROCESSES_UPD_SLOT8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT8.Name = "PROCESSES_UPD_SLOT8"
        Me.PROCESSES_UPD_SLOT8.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT8.Text = "SLOT 08 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT8.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT9
        '
        Me.PROCESSES_UPD_SLOT9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT9.Name = "PROCESSES_UPD_SLOT9"
        Me.PROCESSES_UPD_SLOT9.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT9.Text = "SLOT 09 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT9.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT10
        '
        Me.PROCESSES_UPD_SLOT10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT10.Name = "PROCESSES_UPD_SLOT10"
        Me.PROCESSES_UPD_SLOT10.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT10.Text = "SLOT 10 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT10.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT11
        '
        Me.PROCESSES_UPD_SLOT11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT11.Name = "PROCESSES_UPD_SLOT11"
        Me.PROCESSES_UPD_SLOT11.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT11.Text = "SLOT 11 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT11.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_SLOT12
        '
        Me.PROCESSES_UPD_SLOT12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SLOT12.Name = "PROCESSES_UPD_SLOT12"
        Me.PROCESSES_UPD_SLOT12.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_SLOT12.Text = "SLOT 12 - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_SLOT12.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_UPD_EXTSRC
        '
        Me.PROCESSES_UPD_EXTSRC.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_EXTSRC.Name = "PROCESSES_UPD_EXTSRC"
        Me.PROCESSES_UPD_EXTSRC.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_EXTSRC.Text = "EXT SOURCE - RUNNING UPD PROCESS"
        Me.PROCESSES_UPD_EXTSRC.ToolTipText = "Click to Terminate Selected Process"
        Me.PROCESSES_UPD_EXTSRC.Visible = False
        '
        'PROCESSES_UPD_NONE
        '
        Me.PROCESSES_UPD_NONE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_NONE.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_UPD_NONE.Name = "PROCESSES_UPD_NONE"
        Me.PROCESSES_UPD_NONE.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_NONE.Text = "- No Updater Processes Running"
        '
        'PROCESSES_UPD_SEPARATOR_02
        '
        Me.PROCESSES_UPD_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_SEPARATOR_02.Name = "PROCESSES_UPD_SEPARATOR_02"
        Me.PROCESSES_UPD_SEPARATOR_02.Size = New System.Drawing.Size(307, 6)
        '
        'PROCESSES_UPD_RESCAN
        '
        Me.PROCESSES_UPD_RESCAN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_UPD_RESCAN.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.PROCESSES_UPD_RESCAN.Name = "PROCESSES_UPD_RESCAN"
        Me.PROCESSES_UPD_RESCAN.Size = New System.Drawing.Size(310, 22)
        Me.PROCESSES_UPD_RESCAN.Text = "Rescan Updater Processes"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_08
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_08.Name = "SYSTEM_TRAY_APP_SEPARATOR_08"
        Me.SYSTEM_TRAY_APP_SEPARATOR_08.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_USR_PROFILE
        '
        Me.SYSTEM_TRAY_USR_PROFILE.DropDown = Me.USER_SETTINGS_MENU
        Me.SYSTEM_TRAY_USR_PROFILE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_USR_PROFILE.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.SYSTEM_TRAY_USR_PROFILE.Name = "SYSTEM_TRAY_USR_PROFILE"
        Me.SYSTEM_TRAY_USR_PROFILE.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_USR_PROFILE.Text = "APPLICATION USER PROFILE OPTIONS:"
        '
        'USER_SETTINGS_MENU
        '
        Me.USER_SETTINGS_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.USER_SETTINGS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.USER_SETTINGS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USER_SETTINGS_MANAGEMENT_TITLE, Me.USER_SETTINGS_MANAGEMENT_001, Me.USER_SETTINGS_MANAGEMENT_SAVE, Me.USER_SETTINGS_MANAGEMENT_002, Me.USER_SETTINGS_MANAGEMENT_FOLDER, Me.USER_SETTINGS_MANAGEMENT_EXPORT, Me.USER_SETTINGS_MANAGEMENT_IMPORT, Me.USER_SETTINGS_MANAGEMENT_003, Me.USER_SETTINGS_MANAGEMENT_CLEAR, Me.USER_SETTINGS_MANAGEMENT_004, Me.USER_SETTINGS_MANAGEMENT_THEME, Me.USER_SETTINGS_MANAGEMENT_SCALE, Me.USER_SETTINGS_MANAGEMENT_005, Me.USER_SETTINGS_MANAGEMENT_CONSOLE})
        Me.USER_SETTINGS_MENU.Name = "ContextMenuStrip_USER_SETTINGS"
        Me.USER_SETTINGS_MENU.OwnerItem = Me.SYSTEM_TRAY_USR_PROFILE
        Me.USER_SETTINGS_MENU.Size = New System.Drawing.Size(343, 232)
        '
        'USER_SETTINGS_MANAGEMENT_TITLE
        '
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Enabled = False
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USER_SETTINGS_MANAGEMENT_TITLE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Name = "USER_SETTINGS_MANAGEMENT_TITLE"
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_TITLE.Text = "User Settings Management"
        '
        'USER_SETTINGS_MANAGEMENT_001
        '
        Me.USER_SETTINGS_MANAGEMENT_001.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_001.Name = "USER_SETTINGS_MANAGEMENT_001"
        Me.USER_SETTINGS_MANAGEMENT_001.Size = New System.Drawing.Size(339, 6)
        '
        'USER_SETTINGS_MANAGEMENT_SAVE
        '
        Me.USER_SETTINGS_MANAGEMENT_SAVE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_SAVE.Image = My.Resources.Resources.ICON_SYSTRAY_SAVE
        Me.USER_SETTINGS_MANAGEMENT_SAVE.Name = "USER_SETTINGS_MANAGEMENT_SAVE"
        Me.USER_SETTINGS_MANAGEMENT_SAVE.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_SAVE.Text = "Save User Settings"
        Me.USER_SETTINGS_MANAGEMENT_SAVE.ToolTipText = "Saves current user settings"
        '
        'USER_SETTINGS_MANAGEMENT_002
        '
        Me.USER_SETTINGS_MANAGEMENT_002.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_002.Name = "USER_SETTINGS_MANAGEMENT_002"
        Me.USER_SETTINGS_MANAGEMENT_002.Size = New System.Drawing.Size(339, 6)
        '
        'USER_SETTINGS_MANAGEMENT_FOLDER
        '
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.Name = "USER_SETTINGS_MANAGEMENT_FOLDER"
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.Text = "App's App Data\Local\ Settings Folder"
        Me.USER_SETTINGS_MANAGEMENT_FOLDER.ToolTipText = "Opens the App's App Data\Local\ Settings Folder."
        '
        'USER_SETTINGS_MANAGEMENT_EXPORT
        '
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.Image = My.Resources.Resources.ICON_SYSTRAY_DOWNLOAD
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.Name = "USER_SETTINGS_MANAGEMENT_EXPORT"
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.Text = "Export User Settings to Application Settings File"
        Me.USER_SETTINGS_MANAGEMENT_EXPORT.ToolTipText = "Exports User Settings to a File that can be imported to another instance of the " &
    "App to restore settings."
        '
        'USER_SETTINGS_MANAGEMENT_IMPORT
        '
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.Image = My.Resources.Resources.ICON_SYSTRAY_BUILDS
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.Name = "USER_SETTINGS_MANAGEMENT_IMPORT"
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.Text = "Import User Settings From Application Settings File"
        Me.USER_SETTINGS_MANAGEMENT_IMPORT.ToolTipText = "Imports User Settings to the app and restarts to apply settings."
        '
        'USER_SETTINGS_MANAGEMENT_003
        '
        Me.USER_SETTINGS_MANAGEMENT_003.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_003.Name = "USER_SETTINGS_MANAGEMENT_003"
        Me.USER_SETTINGS_MANAGEMENT_003.Size = New System.Drawing.Size(339, 6)
        '
        'USER_SETTINGS_MANAGEMENT_CLEAR
        '
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.Image = My.Resources.Resources.ICON_SYSTRAY_CLOSE
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.Name = "USER_SETTINGS_MANAGEMENT_CLEAR"
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.Text = "Clear User Settings"
        Me.USER_SETTINGS_MANAGEMENT_CLEAR.ToolTipText = "Clears all User Settings, restores default values, and restarts application in cl" &
    "ean state."
        '
        'USER_SETTINGS_MANAGEMENT_004
        '
        Me.USER_SETTINGS_MANAGEMENT_004.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_004.Name = "USER_SETTINGS_MANAGEMENT_004"
        Me.USER_SETTINGS_MANAGEMENT_004.Size = New System.Drawing.Size(339, 6)
        '
        'USER_SETTINGS_MANAGEMENT_SCALE
        '
        Me.USER_SETTINGS_MANAGEMENT_SCALE.DropDown = Me.APP_SCALE_MENU
        Me.USER_SETTINGS_MANAGEMENT_SCALE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.USER_SETTINGS_MANAGEMENT_SCALE.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.USER_SETTINGS_MANAGEMENT_SCALE.Name = "USER_SETTINGS_MANAGEMENT_SCALE"
        Me.USER_SETTINGS_MANAGEMENT_SCALE.Size = New System.Drawing.Size(342, 22)
        Me.USER_SETTINGS_MANAGEMENT_SCALE.Text = "Change App Scale"
        '
        'APP_SCALE_MENU
        '
        Me.APP_SCALE_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.APP_SCALE_MENU_100, Me.APP_SCALE_MENU_125, Me.APP_SCALE_MENU_150, Me.APP_SCALE_MENU_175, Me.APP_SCALE_MENU_200})
        Me.APP_SCALE_MENU.Name = "APP_SCALE_MENU"
        Me.APP_SCALE_MENU.OwnerItem = Me.USER_SETTINGS_MANAGEMENT_SCALE
        Me.APP_SCALE_MENU.Size = New System.Drawing.Size(WM_NCLBUTTONDBLCLK, 114)
        '
        'APP_SCALE_MENU_100
        '
        Me.APP_SCALE_MENU_100.Checked = True
        Me.APP_SCALE_MENU_100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.APP_SCALE_MENU_100.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.APP_SCALE_MENU_100.Name = "APP_SCALE_MENU_100"
        Me.APP_SCALE_MENU_100.Size = New System.Drawing.Size(162, 22)
        Me.APP_SCALE_MENU_100.Text = "App Scale : 1.0x"
        '
        'APP_SCALE_MENU_125
        '
        Me.APP_SCALE_MENU_125.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.APP_SCALE_MENU_125.Name = "APP_SCALE_MENU_125"
        Me.APP_SCALE_MENU_125.Size = New System.Drawing.Size(162, 22)
        Me.APP_SCALE_MENU_125.Text = "App Scale : 1.25x"
        '
        'APP_SCALE_MENU_150
        '
        Me.APP_SCALE_MENU_150.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.APP_SCALE_MENU_150.Name = "APP_SCALE_MENU_150"
        Me.APP_SCALE_MENU_150.Size = New System.Drawing.Size(162, 22)
        Me.APP_SCALE_MENU_150.Text = "App Scale : 1.5x"
        '
        'APP_SCALE_MENU_175
        '
        Me.APP_SCALE_MENU_175.Enabled = False
        Me.APP_SCALE_MENU_175.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.APP_SCALE_MENU_175.Name = "APP_SCALE_MENU_175"
        Me.APP_SCALE_MENU_175.Size = New System.Drawing.Size(162, 22)
        Me.APP_SCALE_MENU_175.Text = "App Scale : 1.75x"
        '
        'APP_SCALE_MENU_200
        '
        Me.APP_SCALE_MENU_200.Enabled = False
        Me.APP_SCALE_MENU_200.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.APP_SCALE_MENU_200.Name = "APP_SCALE_MENU_200"
        Me.APP_SCALE_MENU_200.Size = New System.Drawing.Size(162, 22)
        Me.APP_SCALE_MENU_200.Text = "App Scale : 2.0x"
        '
        'USER_SETTINGS_MANAGEMENT_005
        '
        Me.USER_SETTINGS_MANAGEMENT_005.Name = "USER_SETTINGS_MANAGEMENT_005"
        Me.USER_SETTINGS_MANAGEMENT_005.Size = New System.Drawing.Size(339, 6)
        '
        'SYSTEM_TRAY_APP_RESTORE
        '
        Me.SYSTEM_TRAY_APP_RESTORE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_RESTORE.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.SYSTEM_TRAY_APP_RESTORE.Name = "SYSTEM_TRAY_APP_RESTORE"
        Me.SYSTEM_TRAY_APP_RESTORE.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_RESTORE.Text = "RESTORE APPLICATION WINDOW"
        '
        'SYSTEM_TRAY_APP_NOTIFICATION
        '
        Me.SYSTEM_TRAY_APP_NOTIFICATION.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_NOTIFICATION.Name = "SYSTEM_TRAY_APP_NOTIFICATION"
        Me.SYSTEM_TRAY_APP_NOTIFICATION.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_NOTIFICATION.Text = "APPLICATION TRAY NOTIFICATIONS"
        '
        'SYSTEM_TRAY_APP_UI
        '
        Me.SYSTEM_TRAY_APP_UI.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_UI.Name = "SYSTEM_TRAY_APP_UI"
        Me.SYSTEM_TRAY_APP_UI.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_UI.Text = "TOGGLE APPPLICATION NORMAL / MINI UI"
        '
        'SYSTEM_TRAY_APP_TRAYONLY
        '
        Me.SYSTEM_TRAY_APP_TRAYONLY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_TRAYONLY.Name = "SYSTEM_TRAY_APP_TRAYONLY"
        Me.SYSTEM_TRAY_APP_TRAYONLY.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_TRAYONLY.Text = "MINIMIZE APPLICATION TO TRAY"
        '
        'SYSTEM_TRAY_APP_SEPARATOR_09
        '
        Me.SYSTEM_TRAY_APP_SEPARATOR_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_SEPARATOR_09.Name = "SYSTEM_TRAY_APP_SEPARATOR_09"
        Me.SYSTEM_TRAY_APP_SEPARATOR_09.Size = New System.Drawing.Size(301, 6)
        '
        'SYSTEM_TRAY_APP_UPDATE
        '
        Me.SYSTEM_TRAY_APP_UPDATE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_UPDATE.Image = My.Resources.Resources.ICON_SYSTRAY_DOWNLOAD
        Me.SYSTEM_TRAY_APP_UPDATE.Name = "SYSTEM_TRAY_APP_UPDATE"
        Me.SYSTEM_TRAY_APP_UPDATE.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_UPDATE.Text = "CHECK FOR APPLICATION UPDATE"
        '
        'SYSTEM_TRAY_APP_RESTART
        '
        Me.SYSTEM_TRAY_APP_RESTART.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_RESTART.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.SYSTEM_TRAY_APP_RESTART.Name = "SYSTEM_TRAY_APP_RESTART"
        Me.SYSTEM_TRAY_APP_RESTART.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_RESTART.Text = "RESTART APPLICATION"
        '
        'SYSTEM_TRAY_APP_QUIT
        '
        Me.SYSTEM_TRAY_APP_QUIT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SYSTEM_TRAY_APP_QUIT.Image = My.Resources.Resources.ICON_SYSTRAY_QUIT
        Me.SYSTEM_TRAY_APP_QUIT.Name = "SYSTEM_TRAY_APP_QUIT"
        Me.SYSTEM_TRAY_APP_QUIT.Size = New System.Drawing.Size(304, 22)
        Me.SYSTEM_TRAY_APP_QUIT.Text = "CLOSE APPLICATION"
        '
        'EXTERNAL_APPS_MENU
        '
        Me.EXTERNAL_APPS_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.EXTERNAL_APPS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.EXTERNAL_APPS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_HEADER, Me.EXTERNAL_APPS_MENU_SEPARATOR_00, Me.EXTERNAL_APPS_MENU_VR_HEADER, Me.EXTERNAL_APPS_MENU_OCULUS, Me.EXTERNAL_APPS_MENU_STEAMVR, Me.EXTERNAL_APPS_MENU_OPENXR, Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE, Me.EXTERNAL_APPS_MENU_TRACKIR, Me.EXTERNAL_APPS_MENU_SEPARATOR_01, Me.EXTERNAL_APPS_MENU_RADIO_HEADER, Me.EXTERNAL_APPS_MENU_TEAMSPEAK, Me.EXTERNAL_APPS_MENU_SRS, Me.EXTERNAL_APPS_MENU_SEPARATOR_02, Me.EXTERNAL_APPS_MENU_FLIGHT_HEADER, Me.EXTERNAL_APPS_MENU_TACVIEW, Me.EXTERNAL_APPS_MENU_OLYMPUS, Me.EXTERNAL_APPS_MENU_DCSVIEWER, Me.EXTERNAL_APPS_MENU_SEPARATOR_03, Me.EXTERNAL_APPS_MENU_CUSTOM_HEADER, Me.EXTERNAL_APPS_MENU_CUS01, Me.EXTERNAL_APPS_MENU_CUS02, Me.EXTERNAL_APPS_MENU_CUS03, Me.EXTERNAL_APPS_MENU_CUS04, Me.EXTERNAL_APPS_MENU_CUS05})
        Me.EXTERNAL_APPS_MENU.Name = "ContextMenuStrip_LOGS"
        Me.EXTERNAL_APPS_MENU.Size = New System.Drawing.Size(344, 468)
        '
        'EXTERNAL_APPS_MENU_HEADER
        '
        Me.EXTERNAL_APPS_MENU_HEADER.Enabled = False
        Me.EXTERNAL_APPS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXTERNAL_APPS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_RESTORE
        Me.EXTERNAL_APPS_MENU_HEADER.Name = "EXTERNAL_APPS_MENU_HEADER"
        Me.EXTERNAL_APPS_MENU_HEADER.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_HEADER.Text = "External Application Menu"
        Me.EXTERNAL_APPS_MENU_HEADER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EXTERNAL_APPS_MENU_SEPARATOR_00
        '
        Me.EXTERNAL_APPS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_SEPARATOR_00.Name = "EXTERNAL_APPS_MENU_SEPARATOR_00"
        Me.EXTERNAL_APPS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(340, 6)
        '
        'EXTERNAL_APPS_MENU_VR_HEADER
        '
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Enabled = False
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXTERNAL_APPS_MENU_VR_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_LAUNCH_VR
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Name = "EXTERNAL_APPS_MENU_VR_HEADER"
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_VR_HEADER.Text = "Virtual Reality / Head Tracking Applications"
        '
        'EXTERNAL_APPS_MENU_OCULUS
        '
        Me.EXTERNAL_APPS_MENU_OCULUS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_OCULUS_BROWSE, Me.EXTERNAL_APPS_MENU_OCULUS_CLEAR, Me.EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE})
        Me.EXTERNAL_APPS_MENU_OCULUS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS.Name = "EXTERNAL_APPS_MENU_OCULUS"
        Me.EXTERNAL_APPS_MENU_OCULUS.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS.Text = "Oculus / Meta VR"
        '
        'EXTERNAL_APPS_MENU_OCULUS_BROWSE
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_BROWSE.Name = "EXTERNAL_APPS_MENU_OCULUS_BROWSE"
        Me.EXTERNAL_APPS_MENU_OCULUS_BROWSE.Size = New System.Drawing.Size(303, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_OCULUS_CLEAR
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_CLEAR.Name = "EXTERNAL_APPS_MENU_OCULUS_CLEAR"
        Me.EXTERNAL_APPS_MENU_OCULUS_CLEAR.Size = New System.Drawing.Size(303, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00.Name = "EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00"
        Me.EXTERNAL_APPS_MENU_OCULUS_SEPARATOR_00.Size = New System.Drawing.Size(300, 6)
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Size = New System.Drawing.Size(303, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Text = "Oculus mirror streaming optimized settings"
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU})
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Size = New System.Drawing.Size(303, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Text = "Oculus mirror rendering mode"
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.AutoSize = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.BackColor = System.Drawing.SystemColors.Control
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.DropDownHeight = 100
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.IntegralHeight = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.Items.AddRange(New Object() {"Rectilinear Both Eyes", "Post Distortion Both Eyes", "Render Left Eye Only", "Render Right Eye Only"})
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.Size = New System.Drawing.Size(200, 21)
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL, Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE})
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Size = New System.Drawing.Size(303, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Text = "Oculus mirror rendering size"
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.AutoSize = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.BackColor = System.Drawing.SystemColors.Control
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.DropDownHeight = 100
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.DropDownWidth = 200
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.IntegralHeight = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.Items.AddRange(New Object() {"DEFAULT", "480P", "720P", "1080P", "1440P", "2160P", "Custom"})
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.MaxDropDownItems = 10
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.Size = New System.Drawing.Size(200, 21)
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00.Size = New System.Drawing.Size(257, 6)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00.Visible = False
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Enabled = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Size = New System.Drawing.Size(260, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Text = "Custom resolution width:"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Visible = False
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.BackColor = System.Drawing.SystemColors.Control
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Size = New System.Drawing.Size(100, 23)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Visible = False
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Enabled = False
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Size = New System.Drawing.Size(260, 22)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Text = "Custom resolution height:"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Visible = False
        '
        'EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE
        '
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.BackColor = System.Drawing.SystemColors.Control
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Name = "EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE"
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Size = New System.Drawing.Size(100, 23)
        Me.EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Visible = False
        '
        'EXTERNAL_APPS_MENU_STEAMVR
        '
        Me.EXTERNAL_APPS_MENU_STEAMVR.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_STEAMVR_BROWSE, Me.EXTERNAL_APPS_MENU_STEAMVR_CLEAR})
        Me.EXTERNAL_APPS_MENU_STEAMVR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_STEAMVR.Name = "EXTERNAL_APPS_MENU_STEAMVR"
        Me.EXTERNAL_APPS_MENU_STEAMVR.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_STEAMVR.Text = "Steam VR"
        '
        'EXTERNAL_APPS_MENU_STEAMVR_BROWSE
        '
        Me.EXTERNAL_APPS_MENU_STEAMVR_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_STEAMVR_BROWSE.Name = "EXTERNAL_APPS_MENU_STEAMVR_BROWSE"
        Me.EXTERNAL_APPS_MENU_STEAMVR_BROWSE.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_STEAMVR_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_STEAMVR_CLEAR
        '
        Me.EXTERNAL_APPS_MENU_STEAMVR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_STEAMVR_CLEAR.Name = "EXTERNAL_APPS_MENU_STEAMVR_CLEAR"
        Me.EXTERNAL_APPS_MENU_STEAMVR_CLEAR.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_STEAMVR_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_OPENXR
        '
        Me.EXTERNAL_APPS_MENU_OPENXR.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_OPENXR_BROWSE, Me.EXTERNAL_APPS_MENU_OPENXR_CLEAR})
        Me.EXTERNAL_APPS_MENU_OPENXR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENXR.Name = "EXTERNAL_APPS_MENU_OPENXR"
        Me.EXTERNAL_APPS_MENU_OPENXR.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_OPENXR.Text = "Open XR Toolkit"
        '
        'EXTERNAL_APPS_MENU_OPENXR_BROWSE
        '
        Me.EXTERNAL_APPS_MENU_OPENXR_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENXR_BROWSE.Name = "EXTERNAL_APPS_MENU_OPENXR_BROWSE"
        Me.EXTERNAL_APPS_MENU_OPENXR_BROWSE.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_OPENXR_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_OPENXR_CLEAR
        '
        Me.EXTERNAL_APPS_MENU_OPENXR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENXR_CLEAR.Name = "EXTERNAL_APPS_MENU_OPENXR_CLEAR"
        Me.EXTERNAL_APPS_MENU_OPENXR_CLEAR.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_OPENXR_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_OPENCOMPOSITE
        '
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE, Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR})
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE.Name = "EXTERNAL_APPS_MENU_OPENCOMPOSITE"
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE.Text = "Open Composite"
        '
        'EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE
        '
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.Name = "EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE"
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR
        '
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR.Name = "EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR"
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_TRACKIR
        '
        Me.EXTERNAL_APPS_MENU_TRACKIR.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EXTERNAL_APPS_MENU_TRACKIR_BROWSE, Me.EXTERNAL_APPS_MENU_TRACKIR_CLEAR})
        Me.EXTERNAL_APPS_MENU_TRACKIR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_TRACKIR.Name = "EXTERNAL_APPS_MENU_TRACKIR"
        Me.EXTERNAL_APPS_MENU_TRACKIR.Size = New System.Drawing.Size(343, 22)
        Me.EXTERNAL_APPS_MENU_TRACKIR.Text = "TrackIR"
        '
        'EXTERNAL_APPS_MENU_TRACKIR_BROWSE
        '
        Me.EXTERNAL_APPS_MENU_TRACKIR_BROWSE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_TRACKIR_BROWSE.Name = "EXTERNAL_APPS_MENU_TRACKIR_BROWSE"
        Me.EXTERNAL_APPS_MENU_TRACKIR_BROWSE.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_TRACKIR_BROWSE.Text = "Browse / Set folder path"
        '
        'EXTERNAL_APPS_MENU_TRACKIR_CLEAR
        '
        Me.EXTERNAL_APPS_MENU_TRACKIR_CLEAR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_TRACKIR_CLEAR.Name = "EXTERNAL_APPS_MENU_TRACKIR_CLEAR"
        Me.EXTERNAL_APPS_MENU_TRACKIR_CLEAR.Size = New System.Drawing.Size(201, 22)
        Me.EXTERNAL_APPS_MENU_TRACKIR_CLEAR.Text = "Clear / Reset folder path"
        '
        'EXTERNAL_APPS_MENU_SEPARATOR_01
        '
        Me.EXTERNAL_APPS_MENU_SEPARATOR_01.Name = "EXTERNAL_APPS_MENU_SEPARATOR_01"
        Me.EXTERNAL_APPS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(340, 6)
        '
        'EXTERNAL_APPS_MENU_RADIO_HEADER
        '
        Me.EXTERNAL_APPS_MENU_RADIO_HEADER.Enabled = False
        Me.EXTERNAL_APPS_MENU_RADIO_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXTERNAL_APPS_MENU_RADIO_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.EXTERNAL_APPS_MENU_RADIO_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_CHAT
    End Sub

End Class
