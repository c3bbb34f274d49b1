Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart58()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_HOME_SRS_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SRS_LAUNCH.Location = New System.Drawing.Point(10, 635)
        Me.Button_HOME_SRS_LAUNCH.Name = "Button_HOME_SRS_LAUNCH"
        Me.Button_HOME_SRS_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_SRS_LAUNCH.TabIndex = 1017
        Me.Button_HOME_SRS_LAUNCH.Text = "S.R.S."
        Me.Button_HOME_SRS_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SRS_LAUNCH, "Launches S.R.S.")
        Me.Button_HOME_SRS_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_OVR_LAUNCH
        '
        Me.Button_HOME_OVR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_OVR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_OVR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_OVR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_OVR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_OVR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_OVR_LAUNCH.Location = New System.Drawing.Point(10, 425)
        Me.Button_HOME_OVR_LAUNCH.Name = "Button_HOME_OVR_LAUNCH"
        Me.Button_HOME_OVR_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_OVR_LAUNCH.TabIndex = 1011
        Me.Button_HOME_OVR_LAUNCH.Text = "Oculus VR"
        Me.Button_HOME_OVR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_OVR_LAUNCH, "Launches Oculus VR")
        Me.Button_HOME_OVR_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_MIR_LAUNCH
        '
        Me.Button_HOME_MIR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_MIR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_MIR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_MIR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_MIR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_MIR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_MIR_LAUNCH.Location = New System.Drawing.Point(10, 455)
        Me.Button_HOME_MIR_LAUNCH.Name = "Button_HOME_MIR_LAUNCH"
        Me.Button_HOME_MIR_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_MIR_LAUNCH.TabIndex = 1012
        Me.Button_HOME_MIR_LAUNCH.Text = "Oculus Mirror"
        Me.Button_HOME_MIR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_MIR_LAUNCH, "Launches Oculus Mirror")
        Me.Button_HOME_MIR_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_SVR_LAUNCH
        '
        Me.Button_HOME_SVR_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SVR_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SVR_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SVR_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_SVR_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_SVR_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SVR_LAUNCH.Location = New System.Drawing.Point(10, 485)
        Me.Button_HOME_SVR_LAUNCH.Name = "Button_HOME_SVR_LAUNCH"
        Me.Button_HOME_SVR_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_SVR_LAUNCH.TabIndex = 1013
        Me.Button_HOME_SVR_LAUNCH.Text = "Steam VR"
        Me.Button_HOME_SVR_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SVR_LAUNCH, "Launches Steam VR")
        Me.Button_HOME_SVR_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_OPENCOMPOSITE_LAUNCH
        '
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Location = New System.Drawing.Point(10, 515)
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Name = "Button_HOME_OPENCOMPOSITE_LAUNCH"
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.TabIndex = 1013
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_OPENCOMPOSITE_LAUNCH, "Launches Open Composite")
        Me.Button_HOME_OPENCOMPOSITE_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_C01_LAUNCH
        '
        Me.Button_HOME_C01_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_C01_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_C01_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_C01_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_C01_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_C01_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_C01_LAUNCH.Location = New System.Drawing.Point(10, 695)
        Me.Button_HOME_C01_LAUNCH.Name = "Button_HOME_C01_LAUNCH"
        Me.Button_HOME_C01_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_C01_LAUNCH.TabIndex = 1019
        Me.Button_HOME_C01_LAUNCH.Text = "Custom App #1"
        Me.Button_HOME_C01_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_C01_LAUNCH, "Launches Custom App #1")
        Me.Button_HOME_C01_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_C02_LAUNCH
        '
        Me.Button_HOME_C02_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_C02_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_C02_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_C02_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_C02_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_C02_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_C02_LAUNCH.Location = New System.Drawing.Point(10, 725)
        Me.Button_HOME_C02_LAUNCH.Name = "Button_HOME_C02_LAUNCH"
        Me.Button_HOME_C02_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_C02_LAUNCH.TabIndex = 1020
        Me.Button_HOME_C02_LAUNCH.Text = "Custom App #2"
        Me.Button_HOME_C02_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_C02_LAUNCH, "Launches Custom App #2")
        Me.Button_HOME_C02_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_C03_LAUNCH
        '
        Me.Button_HOME_C03_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_C03_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_C03_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_C03_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_C03_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_C03_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_C03_LAUNCH.Location = New System.Drawing.Point(10, 755)
        Me.Button_HOME_C03_LAUNCH.Name = "Button_HOME_C03_LAUNCH"
        Me.Button_HOME_C03_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_C03_LAUNCH.TabIndex = 1021
        Me.Button_HOME_C03_LAUNCH.Text = "Custom App #3"
        Me.Button_HOME_C03_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_C03_LAUNCH, "Launches Custom App #3")
        Me.Button_HOME_C03_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_C04_LAUNCH
        '
        Me.Button_HOME_C04_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_C04_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_C04_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_C04_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_C04_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_C04_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_C04_LAUNCH.Location = New System.Drawing.Point(10, 785)
        Me.Button_HOME_C04_LAUNCH.Name = "Button_HOME_C04_LAUNCH"
        Me.Button_HOME_C04_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_C04_LAUNCH.TabIndex = 1022
        Me.Button_HOME_C04_LAUNCH.Text = "Custom App #4"
        Me.Button_HOME_C04_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_C04_LAUNCH, "Launches Custom App #4")
        Me.Button_HOME_C04_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_HOME_C05_LAUNCH
        '
        Me.Button_HOME_C05_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_C05_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_C05_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_C05_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_C05_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_C05_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_C05_LAUNCH.Location = New System.Drawing.Point(10, 815)
        Me.Button_HOME_C05_LAUNCH.Name = "Button_HOME_C05_LAUNCH"
        Me.Button_HOME_C05_LAUNCH.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_C05_LAUNCH.TabIndex = 1023
        Me.Button_HOME_C05_LAUNCH.Text = "Custom App #5"
        Me.Button_HOME_C05_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_C05_LAUNCH, "Launches Custom App #5")
        Me.Button_HOME_C05_LAUNCH.UseVisualStyleBackColor = True
        '
        'Label_APP_ELAPSED
        '
        Me.Label_APP_ELAPSED.AutoSize = True
        Me.Label_APP_ELAPSED.BackColor = System.Drawing.Color.Transparent
        Me.Label_APP_ELAPSED.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_APP_ELAPSED.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_APP_ELAPSED.Location = New System.Drawing.Point(1091, 42)
        Me.Label_APP_ELAPSED.Name = "Label_APP_ELAPSED"
        Me.Label_APP_ELAPSED.Size = New System.Drawing.Size(79, 15)
        Me.Label_APP_ELAPSED.TabIndex = 1137
        Me.Label_APP_ELAPSED.Text = "Elapsed Time:"
        Me.ToolTip1.SetToolTip(Me.Label_APP_ELAPSED, "App Status Elapsed Time")
        '
        'Label_APP_STATUS
        '
        Me.Label_APP_STATUS.AutoSize = True
        Me.Label_APP_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.Label_APP_STATUS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label_APP_STATUS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_APP_STATUS.Location = New System.Drawing.Point(1091, 28)
        Me.Label_APP_STATUS.Name = "Label_APP_STATUS"
        Me.Label_APP_STATUS.Size = New System.Drawing.Size(99, 15)
        Me.Label_APP_STATUS.TabIndex = 1136
        Me.Label_APP_STATUS.Text = "APP STATUS: IDLE"
        Me.ToolTip1.SetToolTip(Me.Label_APP_STATUS, "App Status")
        '
        'Button_HOME_OPENXR_TOOLKIT
        '
        Me.Button_HOME_OPENXR_TOOLKIT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_OPENXR_TOOLKIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_OPENXR_TOOLKIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_OPENXR_TOOLKIT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_HOME_OPENXR_TOOLKIT.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_OPENXR_TOOLKIT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_OPENXR_TOOLKIT.Location = New System.Drawing.Point(10, 545)
        Me.Button_HOME_OPENXR_TOOLKIT.Name = "Button_HOME_OPENXR_TOOLKIT"
        Me.Button_HOME_OPENXR_TOOLKIT.Size = New System.Drawing.Size(140, 26)
        Me.Button_HOME_OPENXR_TOOLKIT.TabIndex = 1014
        Me.Button_HOME_OPENXR_TOOLKIT.Text = "Open XR Toolkit"
        Me.Button_HOME_OPENXR_TOOLKIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_OPENXR_TOOLKIT, "Launches Open XR Companion Toolkit")
        Me.Button_HOME_OPENXR_TOOLKIT.UseVisualStyleBackColor = True
        '
        'Button_ED_SERVER
        '
        Me.Button_ED_SERVER.BackColor = System.Drawing.Color.Silver
        Me.Button_ED_SERVER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_SERVER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_SERVER.FlatAppearance.BorderSize = 0
        Me.Button_ED_SERVER.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_ED_SERVER.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_ED_SERVER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_SERVER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_ED_SERVER.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_ED_SERVER.Location = New System.Drawing.Point(1213, 5)
        Me.Button_ED_SERVER.Name = "Button_ED_SERVER"
        Me.Button_ED_SERVER.Size = New System.Drawing.Size(20, 20)
        Me.Button_ED_SERVER.TabIndex = 1033
        Me.ToolTip1.SetToolTip(Me.Button_ED_SERVER, "ED Master Server Status")
        Me.Button_ED_SERVER.UseVisualStyleBackColor = False
        '
        'Button_SZS_SERVER
        '
        Me.Button_SZS_SERVER.BackColor = System.Drawing.Color.Silver
        Me.Button_SZS_SERVER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SZS_SERVER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SZS_SERVER.FlatAppearance.BorderSize = 0
        Me.Button_SZS_SERVER.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_SZS_SERVER.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_SZS_SERVER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SZS_SERVER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_SZS_SERVER.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_SZS_SERVER.Location = New System.Drawing.Point(1263, 5)
        Me.Button_SZS_SERVER.Name = "Button_SZS_SERVER"
        Me.Button_SZS_SERVER.Size = New System.Drawing.Size(20, 20)
        Me.Button_SZS_SERVER.TabIndex = 1035
        Me.ToolTip1.SetToolTip(Me.Button_SZS_SERVER, "SZS Server Status")
        Me.Button_SZS_SERVER.UseVisualStyleBackColor = False
        '
        'Button_Network
        '
        Me.Button_Network.BackColor = System.Drawing.Color.Silver
        Me.Button_Network.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Network.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_Network.FlatAppearance.BorderSize = 0
        Me.Button_Network.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_Network.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_Network.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Network.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_Network.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_Network.Location = New System.Drawing.Point(1188, 5)
        Me.Button_Network.Name = "Button_Network"
        Me.Button_Network.Size = New System.Drawing.Size(20, 20)
        Me.Button_Network.TabIndex = 1032
        Me.ToolTip1.SetToolTip(Me.Button_Network, "Network Connection Status")
        Me.Button_Network.UseVisualStyleBackColor = False
        '
        'Button_HOME_MODELVIEWER
        '
        Me.Button_HOME_MODELVIEWER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_MODELVIEWER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_MODELVIEWER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_MODELVIEWER.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_HOME_MODELVIEWER.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_MODELVIEWER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_MODELVIEWER.Location = New System.Drawing.Point(10, 378)
        Me.Button_HOME_MODELVIEWER.Name = "Button_HOME_MODELVIEWER"
        Me.Button_HOME_MODELVIEWER.Size = New System.Drawing.Size(140, 36)
        Me.Button_HOME_MODELVIEWER.TabIndex = 1010
        Me.Button_HOME_MODELVIEWER.Text = "MODEL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VIEWER"
        Me.Button_HOME_MODELVIEWER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_MODELVIEWER, "Launches Sim Model Viewer")
        Me.Button_HOME_MODELVIEWER.UseVisualStyleBackColor = True
        '
        'Button_HOME_DEDSERV
        '
        Me.Button_HOME_DEDSERV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_DEDSERV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_DEDSERV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_DEDSERV.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_HOME_DEDSERV.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_DEDSERV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_DEDSERV.Location = New System.Drawing.Point(10, 169)
        Me.Button_HOME_DEDSERV.Name = "Button_HOME_DEDSERV"
        Me.Button_HOME_DEDSERV.Size = New System.Drawing.Size(140, 36)
        Me.Button_HOME_DEDSERV.TabIndex = 1005
        Me.Button_HOME_DEDSERV.Text = "DEDICATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SERVER MODE"
        Me.Button_HOME_DEDSERV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_DEDSERV, "Launches Sim in Dedicated Server Mode")
        Me.Button_HOME_DEDSERV.UseVisualStyleBackColor = True
        '
        'Button_HOME_CLEAN
        '
        Me.Button_HOME_CLEAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_CLEAN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_CLEAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_CLEAN.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.Button_HOME_CLEAN.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_CLEAN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_CLEAN.Location = New System.Drawing.Point(10, 332)
        Me.Button_HOME_CLEAN.Name = "Button_HOME_CLEAN"
        Me.Button_HOME_CLEAN.Size = New System.Drawing.Size(140, 34)
        Me.Button_HOME_CLEAN.TabIndex = 1009
        Me.Button_HOME_CLEAN.Text = "CLEAN"
        Me.Button_HOME_CLEAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_CLEAN, "Launches ED Updater (Clean Mode)")
        Me.Button_HOME_CLEAN.UseVisualStyleBackColor = True
        '
        'Button_HOME_UPDATE
        '
        Me.Button_HOME_UPDATE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_UPDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_UPDATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_UPDATE.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.Button_HOME_UPDATE.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_UPDATE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_UPDATE.Location = New System.Drawing.Point(10, 256)
        Me.Button_HOME_UPDATE.Name = "Button_HOME_UPDATE"
        Me.Button_HOME_UPDATE.Size = New System.Drawing.Size(140, 34)
        Me.Button_HOME_UPDATE.TabIndex = 1007
        Me.Button_HOME_UPDATE.Text = "UPDATE"
        Me.Button_HOME_UPDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_UPDATE, "Launches ED Updater (Update Mode)")
        Me.Button_HOME_UPDATE.UseVisualStyleBackColor = True
        '
        'Button_HOME_REPAIR
        '
        Me.Button_HOME_REPAIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_REPAIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_REPAIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_REPAIR.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.Button_HOME_REPAIR.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_REPAIR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_REPAIR.Location = New System.Drawing.Point(10, 294)
        Me.Button_HOME_REPAIR.Name = "Button_HOME_REPAIR"
        Me.Button_HOME_REPAIR.Size = New System.Drawing.Size(140, 34)
        Me.Button_HOME_REPAIR.TabIndex = 1008
        Me.Button_HOME_REPAIR.Text = "REPAIR"
        Me.Button_HOME_REPAIR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_REPAIR, "Launches ED Updater (Repair Mode)")
        Me.Button_HOME_REPAIR.UseVisualStyleBackColor = True
        '
        'Button_MODULE_SCANNER
        '
        Me.Button_MODULE_SCANNER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MODULE_SCANNER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MODULE_SCANNER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MODULE_SCANNER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_MODULE_SCANNER.ForeColor = System.Drawing.Color.Black
        Me.Button_MODULE_SCANNER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MODULE_SCANNER.Location = New System.Drawing.Point(1200, 790)
        Me.Button_MODULE_SCANNER.Name = "Button_MODULE_SCANNER"
        Me.Button_MODULE_SCANNER.Size = New System.Drawing.Size(195, 25)
        Me.Button_MODULE_SCANNER.TabIndex = 1028
        Me.Button_MODULE_SCANNER.Text = "Module Scanner : Idle"
        Me.Button_MODULE_SCANNER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_MODULE_SCANNER, "App Module Scanner Status (Click to Terminate Thread)")
        Me.Button_MODULE_SCANNER.UseCompatibleTextRendering = True
        Me.Button_MODULE_SCANNER.UseVisualStyleBackColor = True
        '
        'Button_BUILD_SCANNER
        '
        Me.Button_BUILD_SCANNER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_BUILD_SCANNER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_BUILD_SCANNER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BUILD_SCANNER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_BUILD_SCANNER.ForeColor = System.Drawing.Color.Black
        Me.Button_BUILD_SCANNER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_BUILD_SCANNER.Location = New System.Drawing.Point(1000, 790)
        Me.Button_BUILD_SCANNER.Name = "Button_BUILD_SCANNER"
        Me.Button_BUILD_SCANNER.Size = New System.Drawing.Size(195, 25)
        Me.Button_BUILD_SCANNER.TabIndex = 1027
        Me.Button_BUILD_SCANNER.Text = "Build Scanner : Idle"
        Me.Button_BUILD_SCANNER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_BUILD_SCANNER, "App Build Scanner Status (Click to Terminate Thread)")
        Me.Button_BUILD_SCANNER.UseCompatibleTextRendering = True
        Me.Button_BUILD_SCANNER.UseVisualStyleBackColor = True
        '
        'Button_HOME_CLOSE
        '
        Me.Button_HOME_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.Button_HOME_CLOSE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_CLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_CLOSE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_CLOSE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_HOME_CLOSE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_HOME_CLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_CLOSE.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Button_HOME_CLOSE.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_CLOSE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_HOME_CLOSE.Location = New System.Drawing.Point(1370, -1)
        Me.Button_HOME_CLOSE.Name = "Button_HOME_CLOSE"
        Me.Button_HOME_CLOSE.Size = New System.Drawing.Size(30, 26)
        Me.Button_HOME_CLOSE.TabIndex = 1037
        Me.Button_HOME_CLOSE.Text = "×"
        Me.ToolTip1.SetToolTip(Me.Button_HOME_CLOSE, "Save Settings and Close App")
        Me.Button_HOME_CLOSE.UseCompatibleTextRendering = True
        Me.Button_HOME_CLOSE.UseVisualStyleBackColor = False
        '
        'Button_HOME_MINIMIZE
        '
        Me.Button_HOME_MINIMIZE.BackColor = System.Drawing.Color.Transparent
        Me.Button_HOME_MINIMIZE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_MINIMIZE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_MINIMIZE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_MINIMIZE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_HOME_MINIMIZE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_HOME_MINIMIZE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_MINIMIZE.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.Button_HOME_MINIMIZE.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_MINIMIZE.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_HOME_MINIMIZE.Location = New System.Drawing.Point(1297, -1)
        Me.Button_HOME_MINIMIZE.Name = "Button_HOME_MINIMIZE"
        Me.Button_HOME_MINIMIZE.Size = New System.Drawing.Size(30, 26)
        Me.Button_HOME_MINIMIZE.TabIndex = 1036
        Me.Button_HOME_MINIMIZE.Text = "_"
        Me.ToolTip1.SetToolTip(Me.Button_HOME_MINIMIZE, "Minimize App to Taskbar or System Tray")
        Me.Button_HOME_MINIMIZE.UseCompatibleTextRendering = True
        Me.Button_HOME_MINIMIZE.UseVisualStyleBackColor = False
        '
        'Button_HOME_LAUNCH
        '
        Me.Button_HOME_LAUNCH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_LAUNCH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_LAUNCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_LAUNCH.Font = New System.Drawing.Font("Segoe UI", 12.25!)
        Me.Button_HOME_LAUNCH.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_LAUNCH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_LAUNCH.Location = New System.Drawing.Point(10, 56)
        Me.Button_HOME_LAUNCH.Name = "Button_HOME_LAUNCH"
        Me.Button_HOME_LAUNCH.Size = New System.Drawing.Size(140, 34)
        Me.Button_HOME_LAUNCH.TabIndex = 1001
        Me.Button_HOME_LAUNCH.Text = "LAUNCH"
        Me.Button_HOME_LAUNCH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_LAUNCH, "Launches Sim using default settings")
        Me.Button_HOME_LAUNCH.UseVisualStyleBackColor = True
        '
        'Button_PROCESS_MDL
        '
        Me.Button_PROCESS_MDL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PROCESS_MDL.ContextMenuStrip = Me.ContextMenuStrip_MV_PROCESSES
        Me.Button_PROCESS_MDL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PROCESS_MDL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PROCESS_MDL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_PROCESS_MDL.ForeColor = System.Drawing.Color.Black
        Me.Button_PROCESS_MDL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PROCESS_MDL.Location = New System.Drawing.Point(1200, 820)
        Me.Button_PROCESS_MDL.Name = "Button_PROCESS_MDL"
        Me.Button_PROCESS_MDL.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Button_PROCESS_MDL.Size = New System.Drawing.Size(195, 25)
        Me.Button_PROCESS_MDL.TabIndex = 1031
        Me.Button_PROCESS_MDL.Text = "Model Viewer | 0 Processes"
        Me.Button_PROCESS_MDL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_PROCESS_MDL, "Force Close Modelviewer Process")
        Me.Button_PROCESS_MDL.UseCompatibleTextRendering = True
        Me.Button_PROCESS_MDL.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip_MV_PROCESSES
        '
        Me.ContextMenuStrip_MV_PROCESSES.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip_MV_PROCESSES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_MDL_HEADER, Me.PROCESSES_MDL_SEPERATOR, Me.PROCESSES_MDL_SLOT1, Me.PROCESSES_MDL_SLOT2, Me.PROCESSES_MDL_SLOT3, Me.PROCESSES_MDL_SLOT4, Me.PROCESSES_MDL_SLOT5, Me.PROCESSES_MDL_SLOT6, Me.PROCESSES_MDL_NONE, Me.PROCESSES_MDL_SEPERATOR_02, Me.PROCESSES_MDL_RESCAN})
        Me.ContextMenuStrip_MV_PROCESSES.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.ContextMenuStrip_MV_PROCESSES.ShowImageMargin = False
        Me.ContextMenuStrip_MV_PROCESSES.Size = New System.Drawing.Size(246, 214)
        '
        'PROCESSES_MDL_HEADER
        '
        Me.PROCESSES_MDL_HEADER.Name = "PROCESSES_MDL_HEADER"
        Me.PROCESSES_MDL_HEADER.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_HEADER.Text = "Running Model Viewer Processes"
        '
        'PROCESSES_MDL_SEPERATOR
        '
        Me.PROCESSES_MDL_SEPERATOR.Name = "PROCESSES_MDL_SEPERATOR"
        Me.PROCESSES_MDL_SEPERATOR.Size = New System.Drawing.Size(242, 6)
        '
        'PROCESSES_MDL_SLOT1
        '
        Me.PROCESSES_MDL_SLOT1.Name = "PROCESSES_MDL_SLOT1"
        Me.PROCESSES_MDL_SLOT1.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT1.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_MDL_SLOT2
        '
        Me.PROCESSES_MDL_SLOT2.Name = "PROCESSES_MDL_SLOT2"
        Me.PROCESSES_MDL_SLOT2.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT2.Text = "ToolStripMenuItem2"
        '
        'PROCESSES_MDL_SLOT3
        '
        Me.PROCESSES_MDL_SLOT3.Name = "PROCESSES_MDL_SLOT3"
        Me.PROCESSES_MDL_SLOT3.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT3.Text = "ToolStripMenuItem3"
        '
        'PROCESSES_MDL_SLOT4
        '
        Me.PROCESSES_MDL_SLOT4.Name = "PROCESSES_MDL_SLOT4"
        Me.PROCESSES_MDL_SLOT4.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT4.Text = "ToolStripMenuItem4"
        '
        'PROCESSES_MDL_SLOT5
        '
        Me.PROCESSES_MDL_SLOT5.Name = "PROCESSES_MDL_SLOT5"
        Me.PROCESSES_MDL_SLOT5.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT5.Text = "ToolStripMenuItem5"
        '
        'PROCESSES_MDL_SLOT6
        '
        Me.PROCESSES_MDL_SLOT6.Name = "PROCESSES_MDL_SLOT6"
        Me.PROCESSES_MDL_SLOT6.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_SLOT6.Text = "ToolStripMenuItem6"
        '
        'PROCESSES_MDL_NONE
        '
        Me.PROCESSES_MDL_NONE.Name = "PROCESSES_MDL_NONE"
        Me.PROCESSES_MDL_NONE.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_NONE.Text = "- No Model Viewer Processes Running"
        '
        'PROCESSES_MDL_SEPERATOR_02
        '
        Me.PROCESSES_MDL_SEPERATOR_02.Name = "PROCESSES_MDL_SEPERATOR_02"
        Me.PROCESSES_MDL_SEPERATOR_02.Size = New System.Drawing.Size(242, 6)
        '
        'PROCESSES_MDL_RESCAN
        '
        Me.PROCESSES_MDL_RESCAN.Name = "PROCESSES_MDL_RESCAN"
        Me.PROCESSES_MDL_RESCAN.Size = New System.Drawing.Size(245, 22)
        Me.PROCESSES_MDL_RESCAN.Text = "Rescan ModelViewer Processes"
        '
        'Button_PROCESS_UPD
        '
        Me.Button_PROCESS_UPD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PROCESS_UPD.ContextMenuStrip = Me.ContextMenuStrip_UPDATER_PROCESSES
        Me.Button_PROCESS_UPD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PROCESS_UPD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PROCESS_UPD.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_PROCESS_UPD.ForeColor = System.Drawing.Color.Black
        Me.Button_PROCESS_UPD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PROCESS_UPD.Location = New System.Drawing.Point(1000, 820)
        Me.Button_PROCESS_UPD.Name = "Button_PROCESS_UPD"
        Me.Button_PROCESS_UPD.Size = New System.Drawing.Size(195, 25)
        Me.Button_PROCESS_UPD.TabIndex = 1030
        Me.Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"
        Me.Button_PROCESS_UPD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_PROCESS_UPD, "Force Close Updater Process")
        Me.Button_PROCESS_UPD.UseCompatibleTextRendering = True
        Me.Button_PROCESS_UPD.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip_UPDATER_PROCESSES
        '
        Me.ContextMenuStrip_UPDATER_PROCESSES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip_UPDATER_PROCESSES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_UPD_HEADER, Me.PROCESSES_UPD_SEPARATOR, Me.PROCESSES_UPD_SLOT1, Me.PROCESSES_UPD_SLOT2, Me.PROCESSES_UPD_SLOT3, Me.PROCESSES_UPD_SLOT4, Me.PROCESSES_UPD_SLOT5, Me.PROCESSES_UPD_SLOT6, Me.PROCESSES_UPD_NONE, Me.PROCESSES_UPD_SEPARATOR_02, Me.PROCESSES_UPD_RESCAN})
        Me.ContextMenuStrip_UPDATER_PROCESSES.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.ContextMenuStrip_UPDATER_PROCESSES.ShowImageMargin = False
        Me.ContextMenuStrip_UPDATER_PROCESSES.Size = New System.Drawing.Size(244, 214)
        '
        'PROCESSES_UPD_HEADER
        '
        Me.PROCESSES_UPD_HEADER.Name = "PROCESSES_UPD_HEADER"
        Me.PROCESSES_UPD_HEADER.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_HEADER.Text = "Running Updater Processes"
        '
        'PROCESSES_UPD_SEPARATOR
        '
        Me.PROCESSES_UPD_SEPARATOR.Name = "PROCESSES_UPD_SEPARATOR"
        Me.PROCESSES_UPD_SEPARATOR.Size = New System.Drawing.Size(240, 6)
        '
        'PROCESSES_UPD_SLOT1
        '
        Me.PROCESSES_UPD_SLOT1.Name = "PROCESSES_UPD_SLOT1"
        Me.PROCESSES_UPD_SLOT1.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT1.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_SLOT2
        '
        Me.PROCESSES_UPD_SLOT2.Name = "PROCESSES_UPD_SLOT2"
        Me.PROCESSES_UPD_SLOT2.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT2.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_SLOT3
        '
        Me.PROCESSES_UPD_SLOT3.Name = "PROCESSES_UPD_SLOT3"
        Me.PROCESSES_UPD_SLOT3.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT3.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_SLOT4
        '
        Me.PROCESSES_UPD_SLOT4.Name = "PROCESSES_UPD_SLOT4"
        Me.PROCESSES_UPD_SLOT4.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT4.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_SLOT5
        '
        Me.PROCESSES_UPD_SLOT5.Name = "PROCESSES_UPD_SLOT5"
        Me.PROCESSES_UPD_SLOT5.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT5.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_SLOT6
        '
        Me.PROCESSES_UPD_SLOT6.Name = "PROCESSES_UPD_SLOT6"
        Me.PROCESSES_UPD_SLOT6.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_SLOT6.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_UPD_NONE
        '
        Me.PROCESSES_UPD_NONE.Name = "PROCESSES_UPD_NONE"
        Me.PROCESSES_UPD_NONE.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_NONE.Text = "- No Updater Processes Running"
        '
        'PROCESSES_UPD_SEPARATOR_02
        '
        Me.PROCESSES_UPD_SEPARATOR_02.Name = "PROCESSES_UPD_SEPARATOR_02"
        Me.PROCESSES_UPD_SEPARATOR_02.Size = New System.Drawing.Size(240, 6)
        '
        'PROCESSES_UPD_RESCAN
        '
        Me.PROCESSES_UPD_RESCAN.Name = "PROCESSES_UPD_RESCAN"
        Me.PROCESSES_UPD_RESCAN.Size = New System.Drawing.Size(243, 22)
        Me.PROCESSES_UPD_RESCAN.Text = "Rescan Updater Processes"
        '
        'Button_PROCESS_DCS
        '
        Me.Button_PROCESS_DCS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PROCESS_DCS.ContextMenuStrip = Me.ContextMenuStrip_SIM_PROCESSES
        Me.Button_PROCESS_DCS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PROCESS_DCS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PROCESS_DCS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_PROCESS_DCS.ForeColor = System.Drawing.Color.Black
        Me.Button_PROCESS_DCS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PROCESS_DCS.Location = New System.Drawing.Point(800, 790)
        Me.Button_PROCESS_DCS.Name = "Button_PROCESS_DCS"
        Me.Button_PROCESS_DCS.Size = New System.Drawing.Size(195, 25)
        Me.Button_PROCESS_DCS.TabIndex = 1029
        Me.Button_PROCESS_DCS.Text = "ED SIM | 0 Processes"
        Me.Button_PROCESS_DCS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_PROCESS_DCS, "Force Close Sim Process, Right Click to View List of Running Sim Processes")
        Me.Button_PROCESS_DCS.UseCompatibleTextRendering = True
        Me.Button_PROCESS_DCS.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip_SIM_PROCESSES
        '
        Me.ContextMenuStrip_SIM_PROCESSES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip_SIM_PROCESSES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_SIM_HEADER, Me.PROCESSES_SIM_SEPARATOR, Me.PROCESSES_SIM_SLOT1, Me.PROCESSES_SIM_SLOT2, Me.PROCESSES_SIM_SLOT3, Me.PROCESSES_SIM_SLOT4, Me.PROCESSES_SIM_SLOT5, Me.PROCESSES_SIM_SLOT6, Me.PROCESSES_SIM_NONE, Me.PROCESSES_SIM_SEPARATOR_02, Me.PROCESSES_SIM_RESCAN})
        Me.ContextMenuStrip_SIM_PROCESSES.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.ContextMenuStrip_SIM_PROCESSES.ShowImageMargin = False
        Me.ContextMenuStrip_SIM_PROCESSES.Size = New System.Drawing.Size(217, 214)
        '
        'PROCESSES_SIM_HEADER
        '
        Me.PROCESSES_SIM_HEADER.Name = "PROCESSES_SIM_HEADER"
        Me.PROCESSES_SIM_HEADER.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_HEADER.Text = "Running Sim Processes"
        '
        'PROCESSES_SIM_SEPARATOR
        '
        Me.PROCESSES_SIM_SEPARATOR.Name = "PROCESSES_SIM_SEPARATOR"
        Me.PROCESSES_SIM_SEPARATOR.Size = New System.Drawing.Size(213, 6)
        '
        'PROCESSES_SIM_SLOT1
        '
        Me.PROCESSES_SIM_SLOT1.Name = "PROCESSES_SIM_SLOT1"
        Me.PROCESSES_SIM_SLOT1.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT1.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_SLOT2
        '
        Me.PROCESSES_SIM_SLOT2.Name = "PROCESSES_SIM_SLOT2"
        Me.PROCESSES_SIM_SLOT2.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT2.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_SLOT3
        '
        Me.PROCESSES_SIM_SLOT3.Name = "PROCESSES_SIM_SLOT3"
        Me.PROCESSES_SIM_SLOT3.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT3.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_SLOT4
        '
        Me.PROCESSES_SIM_SLOT4.Name = "PROCESSES_SIM_SLOT4"
        Me.PROCESSES_SIM_SLOT4.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT4.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_SLOT5
        '
        Me.PROCESSES_SIM_SLOT5.Name = "PROCESSES_SIM_SLOT5"
        Me.PROCESSES_SIM_SLOT5.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT5.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_SLOT6
        '
        Me.PROCESSES_SIM_SLOT6.Name = "PROCESSES_SIM_SLOT6"
        Me.PROCESSES_SIM_SLOT6.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_SLOT6.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SIM_NONE
        '
        Me.PROCESSES_SIM_NONE.Name = "PROCESSES_SIM_NONE"
        Me.PROCESSES_SIM_NONE.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_NONE.Text = "- No Sim Processes Running"
        '
        'PROCESSES_SIM_SEPARATOR_02
        '
        Me.PROCESSES_SIM_SEPARATOR_02.Name = "PROCESSES_SIM_SEPARATOR_02"
        Me.PROCESSES_SIM_SEPARATOR_02.Size = New System.Drawing.Size(213, 6)
        '
        'PROCESSES_SIM_RESCAN
        '
        Me.PROCESSES_SIM_RESCAN.Name = "PROCESSES_SIM_RESCAN"
        Me.PROCESSES_SIM_RESCAN.Size = New System.Drawing.Size(216, 22)
        Me.PROCESSES_SIM_RESCAN.Text = "Rescan Simulator Processes"
        '
        'Button_SCAN_DCS_PROCESSES
        '
        Me.Button_SCAN_DCS_PROCESSES.BackColor = System.Drawing.Color.Transparent
        Me.Button_SCAN_DCS_PROCESSES.BackgroundImage = CType(resources.GetObject("Button_SCAN_DCS_PROCESSES.BackgroundImage"), System.Drawing.Image)
        Me.Button_SCAN_DCS_PROCESSES.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCAN_DCS_PROCESSES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCAN_DCS_PROCESSES.FlatAppearance.BorderSize = 0
        Me.Button_SCAN_DCS_PROCESSES.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_SCAN_DCS_PROCESSES.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_SCAN_DCS_PROCESSES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCAN_DCS_PROCESSES.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_SCAN_DCS_PROCESSES.Location = New System.Drawing.Point(980, 771)
        Me.Button_SCAN_DCS_PROCESSES.Name = "Button_SCAN_DCS_PROCESSES"
        Me.Button_SCAN_DCS_PROCESSES.Size = New System.Drawing.Size(16, 16)
        Me.Button_SCAN_DCS_PROCESSES.TabIndex = 1026
        Me.ToolTip1.SetToolTip(Me.Button_SCAN_DCS_PROCESSES, "Re-Scan for Running DCS Processes")
        Me.Button_SCAN_DCS_PROCESSES.UseVisualStyleBackColor = False
        '
        'Button_ED_CDN
        '
        Me.Button_ED_CDN.BackColor = System.Drawing.Color.Silver
        Me.Button_ED_CDN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_CDN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_CDN.FlatAppearance.BorderSize = 0
        Me.Button_ED_CDN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_ED_CDN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_ED_CDN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_CDN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button_ED_CDN.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_ED_CDN.Location = New System.Drawing.Point(1238, 5)
        Me.Button_ED_CDN.Name = "Button_ED_CDN"
        Me.Button_ED_CDN.Size = New System.Drawing.Size(20, 20)
        Me.Button_ED_CDN.TabIndex = 1034
        Me.ToolTip1.SetToolTip(Me.Button_ED_CDN, "ED CDN Server Status")
        Me.Button_ED_CDN.UseVisualStyleBackColor = False
        '
        'Button_HOME_DEDSERV_GUI
        '
        Me.Button_HOME_DEDSERV_GUI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_DEDSERV_GUI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_DEDSERV_GUI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_DEDSERV_GUI.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Button_HOME_DEDSERV_GUI.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_DEDSERV_GUI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_DEDSERV_GUI.Location = New System.Drawing.Point(10, 209)
        Me.Button_HOME_DEDSERV_GUI.Name = "Button_HOME_DEDSERV_GUI"
        Me.Button_HOME_DEDSERV_GUI.Size = New System.Drawing.Size(140, 36)
        Me.Button_HOME_DEDSERV_GUI.TabIndex = 1006
        Me.Button_HOME_DEDSERV_GUI.Text = "DEDICATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SERVER GUI"
        Me.Button_HOME_DEDSERV_GUI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_DEDSERV_GUI, "Launches Sim in Dedicated Server Mode")
        Me.Button_HOME_DEDSERV_GUI.UseVisualStyleBackColor = True
        '
        'Label_ELAPSED_MV
        '
        Me.Label_ELAPSED_MV.AutoSize = True
        Me.Label_ELAPSED_MV.BackColor = System.Drawing.Color.Transparent
        Me.Label_ELAPSED_MV.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ELAPSED_MV.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_ELAPSED_MV.Location = New System.Drawing.Point(837, 42)
        Me.Label_ELAPSED_MV.Name = "Label_ELAPSED_MV"
        Me.Label_ELAPSED_MV.Size = New System.Drawing.Size(105, 13)
        Me.Label_ELAPSED_MV.TabIndex = 1413
        Me.Label_ELAPSED_MV.Text = "Label_ELAPSED_MV"
        Me.ToolTip1.SetToolTip(Me.Label_ELAPSED_MV, "SIM Status Elapsed Time")
        Me.Label_ELAPSED_MV.Visible = False
        '
        'Label_ELAPSED_UPD
        '
        Me.Label_ELAPSED_UPD.AutoSize = True
        Me.Label_ELAPSED_UPD.BackColor = System.Drawing.Color.Transparent
        Me.Label_ELAPSED_UPD.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label_ELAPSED_UPD.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_ELAPSED_UPD.Location = New System.Drawing.Point(837, 42)
        Me.Label_ELAPSED_UPD.Name = "Label_ELAPSED_UPD"
        Me.Label_ELAPSED_UPD.Size = New System.Drawing.Size(115, 15)
        Me.Label_ELAPSED_UPD.TabIndex = 1414
        Me.Label_ELAPSED_UPD.Text = "Label_ELAPSED_UPD"
        Me.ToolTip1.SetToolTip(Me.Label_ELAPSED_UPD, "SIM Status Elapsed Time")
        Me.Label_ELAPSED_UPD.Visible = False
        '
        'Button_HOME_MINI
        '
        Me.Button_HOME_MINI.BackColor = System.Drawing.Color.Transparent
        Me.Button_HOME_MINI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_MINI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_MINI.FlatAppearance.BorderSize = 0
        Me.Button_HOME_MINI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.Button_HOME_MINI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button_HOME_MINI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_MINI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_HOME_MINI.ForeColor = System.Drawing.Color.Black
        Me.Button_HOME_MINI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button_HOME_MINI.Location = New System.Drawing.Point(1334, 2)
        Me.Button_HOME_MINI.Name = "Button_HOME_MINI"
        Me.Button_HOME_MINI.Size = New System.Drawing.Size(30, 23)
        Me.Button_HOME_MINI.TabIndex = 9905
        Me.Button_HOME_MINI.Text = "▐"
        Me.ToolTip1.SetToolTip(Me.Button_HOME_MINI, "Toggle to Mini UI")
        Me.Button_HOME_MINI.UseCompatibleTextRendering = True
        Me.Button_HOME_MINI.UseVisualStyleBackColor = False
        '
        'Button_PROCESS_DCS_SERVER
        '
        Me.Button_PROCESS_DCS_SERVER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_PROCESS_DCS_SERVER.ContextMenuStrip = Me.ContextMenuStrip_SERVER_PROCESSES
        Me.Button_PROCESS_DCS_SERVER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_PROCESS_DCS_SERVER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PROCESS_DCS_SERVER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_PROCESS_DCS_SERVER.ForeColor = System.Drawing.Color.Black
        Me.Button_PROCESS_DCS_SERVER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_PROCESS_DCS_SERVER.Location = New System.Drawing.Point(800, 820)
        Me.Button_PROCESS_DCS_SERVER.Name = "Button_PROCESS_DCS_SERVER"
        Me.Button_PROCESS_DCS_SERVER.Size = New System.Drawing.Size(195, 25)
        Me.Button_PROCESS_DCS_SERVER.TabIndex = 9906
        Me.Button_PROCESS_DCS_SERVER.Text = "SERVER | 0 Processes"
        Me.Button_PROCESS_DCS_SERVER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_PROCESS_DCS_SERVER, "Force Close Dedicated Server Process, Right Click to View List of Running Server " &
        "Processes")
        Me.Button_PROCESS_DCS_SERVER.UseCompatibleTextRendering = True
        Me.Button_PROCESS_DCS_SERVER.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip_SERVER_PROCESSES
        '
        Me.ContextMenuStrip_SERVER_PROCESSES.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip_SERVER_PROCESSES.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_SERVER_HEADER, Me.PROCESSES_SERVER_SEPARATOR, Me.PROCESSES_SERVER_SLOT1, Me.PROCESSES_SERVER_SLOT2, Me.PROCESSES_SERVER_SLOT3, Me.PROCESSES_SERVER_SLOT4, Me.PROCESSES_SERVER_SLOT5, Me.PROCESSES_SERVER_SLOT6, Me.PROCESSES_SERVER_NONE, Me.PROCESSES_SERVER_SEPARATOR_02, Me.PROCESSES_SERVER_RESCAN})
        Me.ContextMenuStrip_SERVER_PROCESSES.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.ContextMenuStrip_SERVER_PROCESSES.ShowImageMargin = False
        Me.ContextMenuStrip_SERVER_PROCESSES.Size = New System.Drawing.Size(233, 214)
        '
        'PROCESSES_SERVER_HEADER
        '
        Me.PROCESSES_SERVER_HEADER.Name = "PROCESSES_SERVER_HEADER"
        Me.PROCESSES_SERVER_HEADER.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_HEADER.Text = "Running Sim Processes"
        '
        'PROCESSES_SERVER_SEPARATOR
        '
        Me.PROCESSES_SERVER_SEPARATOR.Name = "PROCESSES_SERVER_SEPARATOR"
        Me.PROCESSES_SERVER_SEPARATOR.Size = New System.Drawing.Size(229, 6)
        '
        'PROCESSES_SERVER_SLOT1
        '
        Me.PROCESSES_SERVER_SLOT1.Name = "PROCESSES_SERVER_SLOT1"
        Me.PROCESSES_SERVER_SLOT1.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT1.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_SLOT2
        '
        Me.PROCESSES_SERVER_SLOT2.Name = "PROCESSES_SERVER_SLOT2"
        Me.PROCESSES_SERVER_SLOT2.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT2.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_SLOT3
        '
        Me.PROCESSES_SERVER_SLOT3.Name = "PROCESSES_SERVER_SLOT3"
        Me.PROCESSES_SERVER_SLOT3.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT3.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_SLOT4
        '
        Me.PROCESSES_SERVER_SLOT4.Name = "PROCESSES_SERVER_SLOT4"
        Me.PROCESSES_SERVER_SLOT4.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT4.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_SLOT5
        '
        Me.PROCESSES_SERVER_SLOT5.Name = "PROCESSES_SERVER_SLOT5"
        Me.PROCESSES_SERVER_SLOT5.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT5.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_SLOT6
        '
        Me.PROCESSES_SERVER_SLOT6.Name = "PROCESSES_SERVER_SLOT6"
        Me.PROCESSES_SERVER_SLOT6.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_SLOT6.Text = "ToolStripMenuItem1"
        '
        'PROCESSES_SERVER_NONE
        '
        Me.PROCESSES_SERVER_NONE.Name = "PROCESSES_SERVER_NONE"
        Me.PROCESSES_SERVER_NONE.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_NONE.Text = "- No Server Processes Running"
        '
        'PROCESSES_SERVER_SEPARATOR_02
        '
        Me.PROCESSES_SERVER_SEPARATOR_02.Name = "PROCESSES_SERVER_SEPARATOR_02"
        Me.PROCESSES_SERVER_SEPARATOR_02.Size = New System.Drawing.Size(229, 6)
        '
        'PROCESSES_SERVER_RESCAN
        '
        Me.PROCESSES_SERVER_RESCAN.Name = "PROCESSES_SERVER_RESCAN"
        Me.PROCESSES_SERVER_RESCAN.Size = New System.Drawing.Size(232, 22)
        Me.PROCESSES_SERVER_RESCAN.Text = "Rescan Server Processes"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MetroSetDivider_LEFT_001
        '
        Me.MetroSetDivider_LEFT_001.IsDerivedStyle = True
    End Sub

End Class
