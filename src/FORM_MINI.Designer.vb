Partial Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MINI_HOME_DEDSERV_GUI_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_MT_MODE_ENABLE_CHECKBOX = New System.Windows.Forms.CheckBox()
        Me.MINI_HOME_MODELVIEWER_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_DEDSERV_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_CLEAN_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_UPDATE_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_REPAIR_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_LAUNCH_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT1_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT2_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT4_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT3_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT6_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT5_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_MINI_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_MINIMIZE_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_CLOSE_BUTTON = New System.Windows.Forms.Button()
        Me.MINI_TOOLTIP_MASTER = New System.Windows.Forms.ToolTip(Me.components)
        Me.MINI_DIVIDER_LEFT_001 = New MetroSet_UI.Controls.MetroSetDivider()
        Me.MINI_HOME_TELDEVIK_LOGO = New System.Windows.Forms.PictureBox()
        Me.MINI_DIVIDER_LEFT_002 = New MetroSet_UI.Controls.MetroSetDivider()
        Me.MINI_HOME_SIM_STATUS_LABEL = New System.Windows.Forms.Label()
        Me.MINI_FLOW_SIM_LAUNCHERS = New System.Windows.Forms.FlowLayoutPanel()
        Me.MINI_TABCONTROL_BUILDS = New MetroSet_UI.Controls.MetroSetTabControl()
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT = New MetroSet_UI.Child.MetroSetSetTabPage()
        Me.MINI_TAB_CONTROL_BUILDS_SERVER = New MetroSet_UI.Child.MetroSetSetTabPage()
        Me.MINI_HOME_SLOT12_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT11_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT10_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT9_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT8_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_SLOT7_BUTON = New System.Windows.Forms.Button()
        Me.MINI_HOME_APP_STATUS_LABEL = New System.Windows.Forms.Label()
        CType(Me.MINI_HOME_TELDEVIK_LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MINI_FLOW_SIM_LAUNCHERS.SuspendLayout()
        Me.MINI_TABCONTROL_BUILDS.SuspendLayout()
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.SuspendLayout()
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.SuspendLayout()
        Me.SuspendLayout()
        '
        'MINI_HOME_DEDSERV_GUI_BUTTON
        '
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Location = New System.Drawing.Point(3, 242)
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Name = "MINI_HOME_DEDSERV_GUI_BUTTON"
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Size = New System.Drawing.Size(140, 38)
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.TabIndex = 9910
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.Text = "SERVER WEBGUI"
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_DEDSERV_GUI_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_MT_MODE_ENABLE_CHECKBOX
        '
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Appearance = System.Windows.Forms.Appearance.Button
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Location = New System.Drawing.Point(3, 164)
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Name = "MINI_MT_MODE_ENABLE_CHECKBOX"
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Size = New System.Drawing.Size(140, 24)
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.TabIndex = 9908
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.Text = "Multi-Threading : OFF"
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MINI_MT_MODE_ENABLE_CHECKBOX.UseVisualStyleBackColor = False
        '
        'MINI_HOME_MODELVIEWER_BUTTON
        '
        Me.MINI_HOME_MODELVIEWER_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_MODELVIEWER_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_MODELVIEWER_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_MODELVIEWER_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_MODELVIEWER_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_MODELVIEWER_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_MODELVIEWER_BUTTON.Location = New System.Drawing.Point(3, 122)
        Me.MINI_HOME_MODELVIEWER_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_MODELVIEWER_BUTTON.Name = "MINI_HOME_MODELVIEWER_BUTTON"
        Me.MINI_HOME_MODELVIEWER_BUTTON.Size = New System.Drawing.Size(140, 38)
        Me.MINI_HOME_MODELVIEWER_BUTTON.TabIndex = 9914
        Me.MINI_HOME_MODELVIEWER_BUTTON.Text = "MODEL VIEWER"
        Me.MINI_HOME_MODELVIEWER_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_MODELVIEWER_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_LAUNCH_VR_ON_BUTTON
        '
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Location = New System.Drawing.Point(3, 82)
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Name = "MINI_HOME_LAUNCH_VR_ON_BUTTON"
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.TabIndex = 9906
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.Text = "LAUNCH VR"
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_LAUNCH_VR_ON_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_DEDSERV_BUTTON
        '
        Me.MINI_HOME_DEDSERV_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_DEDSERV_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_DEDSERV_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_DEDSERV_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_DEDSERV_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_DEDSERV_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_DEDSERV_BUTTON.Location = New System.Drawing.Point(3, 200)
        Me.MINI_HOME_DEDSERV_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_DEDSERV_BUTTON.Name = "MINI_HOME_DEDSERV_BUTTON"
        Me.MINI_HOME_DEDSERV_BUTTON.Size = New System.Drawing.Size(140, 38)
        Me.MINI_HOME_DEDSERV_BUTTON.TabIndex = 9909
        Me.MINI_HOME_DEDSERV_BUTTON.Text = "SERVER MODE"
        Me.MINI_HOME_DEDSERV_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_DEDSERV_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_LAUNCH_VR_OFF_BUTTON
        '
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Location = New System.Drawing.Point(3, 42)
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Name = "MINI_HOME_LAUNCH_VR_OFF_BUTTON"
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.TabIndex = 9907
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.Text = "LAUNCH 2D"
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_CLEAN_BUTTON
        '
        Me.MINI_HOME_CLEAN_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_CLEAN_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_CLEAN_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_CLEAN_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_CLEAN_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_CLEAN_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_CLEAN_BUTTON.Location = New System.Drawing.Point(3, 372)
        Me.MINI_HOME_CLEAN_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_CLEAN_BUTTON.Name = "MINI_HOME_CLEAN_BUTTON"
        Me.MINI_HOME_CLEAN_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_CLEAN_BUTTON.TabIndex = 9913
        Me.MINI_HOME_CLEAN_BUTTON.Text = "CLEAN"
        Me.MINI_HOME_CLEAN_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_CLEAN_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_UPDATE_BUTTON
        '
        Me.MINI_HOME_UPDATE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_UPDATE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_UPDATE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_UPDATE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_UPDATE_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_UPDATE_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_UPDATE_BUTTON.Location = New System.Drawing.Point(3, 292)
        Me.MINI_HOME_UPDATE_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_UPDATE_BUTTON.Name = "MINI_HOME_UPDATE_BUTTON"
        Me.MINI_HOME_UPDATE_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_UPDATE_BUTTON.TabIndex = 9911
        Me.MINI_HOME_UPDATE_BUTTON.Text = "UPDATE"
        Me.MINI_HOME_UPDATE_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_UPDATE_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_REPAIR_BUTTON
        '
        Me.MINI_HOME_REPAIR_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_REPAIR_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_REPAIR_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_REPAIR_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_REPAIR_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_REPAIR_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_REPAIR_BUTTON.Location = New System.Drawing.Point(3, 332)
        Me.MINI_HOME_REPAIR_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_REPAIR_BUTTON.Name = "MINI_HOME_REPAIR_BUTTON"
        Me.MINI_HOME_REPAIR_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_REPAIR_BUTTON.TabIndex = 9912
        Me.MINI_HOME_REPAIR_BUTTON.Text = "REPAIR"
        Me.MINI_HOME_REPAIR_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_REPAIR_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_LAUNCH_BUTTON
        '
        Me.MINI_HOME_LAUNCH_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_LAUNCH_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_LAUNCH_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_LAUNCH_BUTTON.Font = New System.Drawing.Font("Segoe UI", 10.25!)
        Me.MINI_HOME_LAUNCH_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_LAUNCH_BUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MINI_HOME_LAUNCH_BUTTON.Location = New System.Drawing.Point(3, 2)
        Me.MINI_HOME_LAUNCH_BUTTON.Margin = New System.Windows.Forms.Padding(3, 2, 1, 2)
        Me.MINI_HOME_LAUNCH_BUTTON.Name = "MINI_HOME_LAUNCH_BUTTON"
        Me.MINI_HOME_LAUNCH_BUTTON.Size = New System.Drawing.Size(140, 36)
        Me.MINI_HOME_LAUNCH_BUTTON.TabIndex = 9905
        Me.MINI_HOME_LAUNCH_BUTTON.Text = "DCS LAUNCHER"
        Me.MINI_HOME_LAUNCH_BUTTON.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MINI_HOME_LAUNCH_BUTTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT1_BUTON
        '
        Me.MINI_HOME_SLOT1_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT1_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT1_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT1_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT1_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT1_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT1_BUTON.Location = New System.Drawing.Point(0, 0)
        Me.MINI_HOME_SLOT1_BUTON.Name = "MINI_HOME_SLOT1_BUTON"
        Me.MINI_HOME_SLOT1_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT1_BUTON.TabIndex = 9919
        Me.MINI_HOME_SLOT1_BUTON.Text = "SIM SLOT# 1"
        Me.MINI_HOME_SLOT1_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT1_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT2_BUTON
        '
        Me.MINI_HOME_SLOT2_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT2_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT2_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT2_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT2_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT2_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT2_BUTON.Location = New System.Drawing.Point(0, 67)
        Me.MINI_HOME_SLOT2_BUTON.Name = "MINI_HOME_SLOT2_BUTON"
        Me.MINI_HOME_SLOT2_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT2_BUTON.TabIndex = 9920
        Me.MINI_HOME_SLOT2_BUTON.Text = "SIM SLOT# 2"
        Me.MINI_HOME_SLOT2_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT2_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT4_BUTON
        '
        Me.MINI_HOME_SLOT4_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT4_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT4_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT4_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT4_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT4_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT4_BUTON.Location = New System.Drawing.Point(0, 201)
        Me.MINI_HOME_SLOT4_BUTON.Name = "MINI_HOME_SLOT4_BUTON"
        Me.MINI_HOME_SLOT4_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT4_BUTON.TabIndex = 9922
        Me.MINI_HOME_SLOT4_BUTON.Text = "SIM SLOT# 4"
        Me.MINI_HOME_SLOT4_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT4_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT3_BUTON
        '
        Me.MINI_HOME_SLOT3_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT3_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT3_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT3_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT3_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT3_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT3_BUTON.Location = New System.Drawing.Point(0, 134)
        Me.MINI_HOME_SLOT3_BUTON.Name = "MINI_HOME_SLOT3_BUTON"
        Me.MINI_HOME_SLOT3_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT3_BUTON.TabIndex = 9921
        Me.MINI_HOME_SLOT3_BUTON.Text = "SIM SLOT# 3"
        Me.MINI_HOME_SLOT3_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT3_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT6_BUTON
        '
        Me.MINI_HOME_SLOT6_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT6_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT6_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT6_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT6_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT6_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT6_BUTON.Location = New System.Drawing.Point(0, 336)
        Me.MINI_HOME_SLOT6_BUTON.Name = "MINI_HOME_SLOT6_BUTON"
        Me.MINI_HOME_SLOT6_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT6_BUTON.TabIndex = 9924
        Me.MINI_HOME_SLOT6_BUTON.Text = "SIM SLOT# 6"
        Me.MINI_HOME_SLOT6_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT6_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT5_BUTON
        '
        Me.MINI_HOME_SLOT5_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT5_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT5_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT5_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT5_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT5_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT5_BUTON.Location = New System.Drawing.Point(0, 269)
        Me.MINI_HOME_SLOT5_BUTON.Name = "MINI_HOME_SLOT5_BUTON"
        Me.MINI_HOME_SLOT5_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT5_BUTON.TabIndex = 9923
        Me.MINI_HOME_SLOT5_BUTON.Text = "SIM SLOT# 5"
        Me.MINI_HOME_SLOT5_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT5_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_MINI_BUTTON
        '
        Me.MINI_HOME_MINI_BUTTON.BackColor = System.Drawing.Color.Transparent
        Me.MINI_HOME_MINI_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_MINI_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_MINI_BUTTON.FlatAppearance.BorderSize = 0
        Me.MINI_HOME_MINI_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.MINI_HOME_MINI_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.MINI_HOME_MINI_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_MINI_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.MINI_HOME_MINI_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_MINI_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MINI_HOME_MINI_BUTTON.Location = New System.Drawing.Point(89, 0)
        Me.MINI_HOME_MINI_BUTTON.Name = "MINI_HOME_MINI_BUTTON"
        Me.MINI_HOME_MINI_BUTTON.Size = New System.Drawing.Size(27, 29)
        Me.MINI_HOME_MINI_BUTTON.TabIndex = 9927
        Me.MINI_HOME_MINI_BUTTON.Text = "■"
        Me.MINI_TOOLTIP_MASTER.SetToolTip(Me.MINI_HOME_MINI_BUTTON, "Toggle to Full UI")
        Me.MINI_HOME_MINI_BUTTON.UseCompatibleTextRendering = True
        Me.MINI_HOME_MINI_BUTTON.UseVisualStyleBackColor = False
        '
        'MINI_HOME_MINIMIZE_BUTTON
        '
        Me.MINI_HOME_MINIMIZE_BUTTON.BackColor = System.Drawing.Color.Transparent
        Me.MINI_HOME_MINIMIZE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_MINIMIZE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_MINIMIZE_BUTTON.FlatAppearance.BorderSize = 0
        Me.MINI_HOME_MINIMIZE_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.MINI_HOME_MINIMIZE_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.MINI_HOME_MINIMIZE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_MINIMIZE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.MINI_HOME_MINIMIZE_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_MINIMIZE_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MINI_HOME_MINIMIZE_BUTTON.Location = New System.Drawing.Point(57, 0)
        Me.MINI_HOME_MINIMIZE_BUTTON.Name = "MINI_HOME_MINIMIZE_BUTTON"
        Me.MINI_HOME_MINIMIZE_BUTTON.Size = New System.Drawing.Size(27, 27)
        Me.MINI_HOME_MINIMIZE_BUTTON.TabIndex = 9925
        Me.MINI_HOME_MINIMIZE_BUTTON.Text = "_"
        Me.MINI_TOOLTIP_MASTER.SetToolTip(Me.MINI_HOME_MINIMIZE_BUTTON, "Minimize Mini App")
        Me.MINI_HOME_MINIMIZE_BUTTON.UseCompatibleTextRendering = True
        Me.MINI_HOME_MINIMIZE_BUTTON.UseVisualStyleBackColor = False
        '
        'MINI_HOME_CLOSE_BUTTON
        '
        Me.MINI_HOME_CLOSE_BUTTON.BackColor = System.Drawing.Color.Transparent
        Me.MINI_HOME_CLOSE_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_CLOSE_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_CLOSE_BUTTON.FlatAppearance.BorderSize = 0
        Me.MINI_HOME_CLOSE_BUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.MINI_HOME_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.MINI_HOME_CLOSE_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_CLOSE_BUTTON.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.MINI_HOME_CLOSE_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_CLOSE_BUTTON.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MINI_HOME_CLOSE_BUTTON.Location = New System.Drawing.Point(122, 0)
        Me.MINI_HOME_CLOSE_BUTTON.Name = "MINI_HOME_CLOSE_BUTTON"
        Me.MINI_HOME_CLOSE_BUTTON.Size = New System.Drawing.Size(27, 27)
        Me.MINI_HOME_CLOSE_BUTTON.TabIndex = 9926
        Me.MINI_HOME_CLOSE_BUTTON.Text = "×"
        Me.MINI_TOOLTIP_MASTER.SetToolTip(Me.MINI_HOME_CLOSE_BUTTON, "Close Mini App and Restore Full App")
        Me.MINI_HOME_CLOSE_BUTTON.UseCompatibleTextRendering = True
        Me.MINI_HOME_CLOSE_BUTTON.UseVisualStyleBackColor = False
        '
        'MINI_DIVIDER_LEFT_001
        '
        Me.MINI_DIVIDER_LEFT_001.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MINI_DIVIDER_LEFT_001.IsDerivedStyle = True
        Me.MINI_DIVIDER_LEFT_001.Location = New System.Drawing.Point(6, 192)
        Me.MINI_DIVIDER_LEFT_001.Margin = New System.Windows.Forms.Padding(6, 2, 2, 2)
        Me.MINI_DIVIDER_LEFT_001.Name = "MINI_DIVIDER_LEFT_001"
        Me.MINI_DIVIDER_LEFT_001.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.MINI_DIVIDER_LEFT_001.Size = New System.Drawing.Size(134, 4)
        Me.MINI_DIVIDER_LEFT_001.Style = MetroSet_UI.Enums.Style.Light
        Me.MINI_DIVIDER_LEFT_001.StyleManager = Nothing
        Me.MINI_DIVIDER_LEFT_001.TabIndex = 9928
        Me.MINI_DIVIDER_LEFT_001.TabStop = False
        Me.MINI_DIVIDER_LEFT_001.ThemeAuthor = "Narwin"
        Me.MINI_DIVIDER_LEFT_001.ThemeName = "MetroLight"
        Me.MINI_DIVIDER_LEFT_001.Thickness = 1
        '
        'MINI_HOME_TELDEVIK_LOGO
        '
        Me.MINI_HOME_TELDEVIK_LOGO.Image = My.Resources.Resources.TELDEVIK_2023_LOGO
        Me.MINI_HOME_TELDEVIK_LOGO.Location = New System.Drawing.Point(0, 0)
        Me.MINI_HOME_TELDEVIK_LOGO.Name = "MINI_HOME_TELDEVIK_LOGO"
        Me.MINI_HOME_TELDEVIK_LOGO.Size = New System.Drawing.Size(54, 30)
        Me.MINI_HOME_TELDEVIK_LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MINI_HOME_TELDEVIK_LOGO.TabIndex = 9929
        Me.MINI_HOME_TELDEVIK_LOGO.TabStop = False
        '
        'MINI_DIVIDER_LEFT_002
        '
        Me.MINI_DIVIDER_LEFT_002.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MINI_DIVIDER_LEFT_002.IsDerivedStyle = True
        Me.MINI_DIVIDER_LEFT_002.Location = New System.Drawing.Point(6, 284)
        Me.MINI_DIVIDER_LEFT_002.Margin = New System.Windows.Forms.Padding(6, 2, 2, 2)
        Me.MINI_DIVIDER_LEFT_002.Name = "MINI_DIVIDER_LEFT_002"
        Me.MINI_DIVIDER_LEFT_002.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        Me.MINI_DIVIDER_LEFT_002.Size = New System.Drawing.Size(134, 4)
        Me.MINI_DIVIDER_LEFT_002.Style = MetroSet_UI.Enums.Style.Light
        Me.MINI_DIVIDER_LEFT_002.StyleManager = Nothing
        Me.MINI_DIVIDER_LEFT_002.TabIndex = 9930
        Me.MINI_DIVIDER_LEFT_002.TabStop = False
        Me.MINI_DIVIDER_LEFT_002.ThemeAuthor = "Narwin"
        Me.MINI_DIVIDER_LEFT_002.ThemeName = "MetroLight"
        Me.MINI_DIVIDER_LEFT_002.Thickness = 1
        '
        'MINI_HOME_SIM_STATUS_LABEL
        '
        Me.MINI_HOME_SIM_STATUS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.MINI_HOME_SIM_STATUS_LABEL.Font = New System.Drawing.Font("Segoe UI Semibold", 7.25!, System.Drawing.FontStyle.Bold)
        Me.MINI_HOME_SIM_STATUS_LABEL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MINI_HOME_SIM_STATUS_LABEL.Location = New System.Drawing.Point(0, 31)
        Me.MINI_HOME_SIM_STATUS_LABEL.Name = "MINI_HOME_SIM_STATUS_LABEL"
        Me.MINI_HOME_SIM_STATUS_LABEL.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MINI_HOME_SIM_STATUS_LABEL.Size = New System.Drawing.Size(150, 24)
        Me.MINI_HOME_SIM_STATUS_LABEL.TabIndex = 9933
        Me.MINI_HOME_SIM_STATUS_LABEL.Text = "SIM STATUS:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IDLE"
        '
        'MINI_FLOW_SIM_LAUNCHERS
        '
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_LAUNCH_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_LAUNCH_VR_OFF_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_LAUNCH_VR_ON_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_MODELVIEWER_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_MT_MODE_ENABLE_CHECKBOX)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_DIVIDER_LEFT_001)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_DEDSERV_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_DEDSERV_GUI_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_DIVIDER_LEFT_002)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_UPDATE_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_REPAIR_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Controls.Add(Me.MINI_HOME_CLEAN_BUTTON)
        Me.MINI_FLOW_SIM_LAUNCHERS.Location = New System.Drawing.Point(2, 85)
        Me.MINI_FLOW_SIM_LAUNCHERS.Margin = New System.Windows.Forms.Padding(0)
        Me.MINI_FLOW_SIM_LAUNCHERS.Name = "MINI_FLOW_SIM_LAUNCHERS"
        Me.MINI_FLOW_SIM_LAUNCHERS.Size = New System.Drawing.Size(146, 409)
        Me.MINI_FLOW_SIM_LAUNCHERS.TabIndex = 9934
        '
        'MINI_TABCONTROL_BUILDS
        '
        Me.MINI_TABCONTROL_BUILDS.AnimateEasingType = MetroSet_UI.Enums.EasingType.CubeOut
        Me.MINI_TABCONTROL_BUILDS.AnimateTime = 200
        Me.MINI_TABCONTROL_BUILDS.BackgroundColor = System.Drawing.Color.White
        Me.MINI_TABCONTROL_BUILDS.Controls.Add(Me.MINI_TAB_CONTROL_BUILDS_CLIENT)
        Me.MINI_TABCONTROL_BUILDS.Controls.Add(Me.MINI_TAB_CONTROL_BUILDS_SERVER)
        Me.MINI_TABCONTROL_BUILDS.Cursor = System.Windows.Forms.Cursors.Default
        Me.MINI_TABCONTROL_BUILDS.IsDerivedStyle = True
        Me.MINI_TABCONTROL_BUILDS.ItemSize = New System.Drawing.Size(100, 38)
        Me.MINI_TABCONTROL_BUILDS.Location = New System.Drawing.Point(0, 494)
        Me.MINI_TABCONTROL_BUILDS.Name = "MINI_TABCONTROL_BUILDS"
        Me.MINI_TABCONTROL_BUILDS.SelectedIndex = 0
        Me.MINI_TABCONTROL_BUILDS.SelectedTextColor = System.Drawing.Color.White
        Me.MINI_TABCONTROL_BUILDS.Size = New System.Drawing.Size(148, 445)
        Me.MINI_TABCONTROL_BUILDS.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MINI_TABCONTROL_BUILDS.Speed = 100
        Me.MINI_TABCONTROL_BUILDS.Style = MetroSet_UI.Enums.Style.Light
        Me.MINI_TABCONTROL_BUILDS.StyleManager = Nothing
        Me.MINI_TABCONTROL_BUILDS.TabIndex = 9937
        Me.MINI_TABCONTROL_BUILDS.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        Me.MINI_TABCONTROL_BUILDS.ThemeAuthor = "Narwin"
        Me.MINI_TABCONTROL_BUILDS.ThemeName = "MetroLite"
        Me.MINI_TABCONTROL_BUILDS.UnselectedTextColor = System.Drawing.Color.Gray
        Me.MINI_TABCONTROL_BUILDS.UseAnimation = False
        '
        'MINI_TAB_CONTROL_BUILDS_CLIENT
        '
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.BaseColor = System.Drawing.Color.White
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT1_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT2_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT3_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT4_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT5_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Controls.Add(Me.MINI_HOME_SLOT6_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Font = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ImageIndex = 0
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ImageKey = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.IsDerivedStyle = True
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Location = New System.Drawing.Point(4, 42)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Name = "MINI_TAB_CONTROL_BUILDS_CLIENT"
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Size = New System.Drawing.Size(140, 399)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Style = MetroSet_UI.Enums.Style.Light
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.StyleManager = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.TabIndex = 0
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.Text = "Launcher"
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ThemeAuthor = "Narwin"
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ThemeName = "MetroLite"
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ToolTipText = Nothing
        '
        'MINI_TAB_CONTROL_BUILDS_SERVER
        '
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.BaseColor = System.Drawing.Color.White
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT12_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT11_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT10_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT9_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT8_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.MINI_HOME_SLOT7_BUTON)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Font = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ImageIndex = 0
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ImageKey = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.IsDerivedStyle = True
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Location = New System.Drawing.Point(4, 42)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Name = "MINI_TAB_CONTROL_BUILDS_SERVER"
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Size = New System.Drawing.Size(140, 399)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Style = MetroSet_UI.Enums.Style.Light
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.StyleManager = Nothing
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.TabIndex = 1
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.Text = "Server"
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ThemeAuthor = "Narwin"
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ThemeName = "MetroLite"
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ToolTipText = Nothing
        '
        'MINI_HOME_SLOT12_BUTON
        '
        Me.MINI_HOME_SLOT12_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT12_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT12_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT12_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT12_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT12_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT12_BUTON.Location = New System.Drawing.Point(0, 336)
        Me.MINI_HOME_SLOT12_BUTON.Name = "MINI_HOME_SLOT12_BUTON"
        Me.MINI_HOME_SLOT12_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT12_BUTON.TabIndex = 9925
        Me.MINI_HOME_SLOT12_BUTON.Text = "SERVER SLOT #12"
        Me.MINI_HOME_SLOT12_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT12_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT11_BUTON
        '
        Me.MINI_HOME_SLOT11_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT11_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT11_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT11_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT11_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT11_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT11_BUTON.Location = New System.Drawing.Point(0, 269)
        Me.MINI_HOME_SLOT11_BUTON.Name = "MINI_HOME_SLOT11_BUTON"
        Me.MINI_HOME_SLOT11_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT11_BUTON.TabIndex = 9924
        Me.MINI_HOME_SLOT11_BUTON.Text = "SERVER SLOT #11"
        Me.MINI_HOME_SLOT11_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT11_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT10_BUTON
        '
        Me.MINI_HOME_SLOT10_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT10_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT10_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT10_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT10_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT10_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT10_BUTON.Location = New System.Drawing.Point(0, 201)
        Me.MINI_HOME_SLOT10_BUTON.Name = "MINI_HOME_SLOT10_BUTON"
        Me.MINI_HOME_SLOT10_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT10_BUTON.TabIndex = 9923
        Me.MINI_HOME_SLOT10_BUTON.Text = "SERVER SLOT #10"
        Me.MINI_HOME_SLOT10_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT10_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT9_BUTON
        '
        Me.MINI_HOME_SLOT9_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT9_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT9_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT9_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT9_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT9_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT9_BUTON.Location = New System.Drawing.Point(0, 134)
        Me.MINI_HOME_SLOT9_BUTON.Name = "MINI_HOME_SLOT9_BUTON"
        Me.MINI_HOME_SLOT9_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT9_BUTON.TabIndex = 9922
        Me.MINI_HOME_SLOT9_BUTON.Text = "SERVER SLOT #9"
        Me.MINI_HOME_SLOT9_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT9_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT8_BUTON
        '
        Me.MINI_HOME_SLOT8_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT8_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT8_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT8_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT8_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT8_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT8_BUTON.Location = New System.Drawing.Point(0, 67)
        Me.MINI_HOME_SLOT8_BUTON.Name = "MINI_HOME_SLOT8_BUTON"
        Me.MINI_HOME_SLOT8_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT8_BUTON.TabIndex = 9921
        Me.MINI_HOME_SLOT8_BUTON.Text = "SERVER SLOT #8"
        Me.MINI_HOME_SLOT8_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT8_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_SLOT7_BUTON
        '
        Me.MINI_HOME_SLOT7_BUTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MINI_HOME_SLOT7_BUTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MINI_HOME_SLOT7_BUTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MINI_HOME_SLOT7_BUTON.Font = New System.Drawing.Font("Segoe UI", 6.25!)
        Me.MINI_HOME_SLOT7_BUTON.ForeColor = System.Drawing.Color.Black
        Me.MINI_HOME_SLOT7_BUTON.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.MINI_HOME_SLOT7_BUTON.Location = New System.Drawing.Point(0, 0)
        Me.MINI_HOME_SLOT7_BUTON.Name = "MINI_HOME_SLOT7_BUTON"
        Me.MINI_HOME_SLOT7_BUTON.Size = New System.Drawing.Size(140, 63)
        Me.MINI_HOME_SLOT7_BUTON.TabIndex = 9920
        Me.MINI_HOME_SLOT7_BUTON.Text = "SERVER SLOT #7"
        Me.MINI_HOME_SLOT7_BUTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MINI_HOME_SLOT7_BUTON.UseVisualStyleBackColor = True
        '
        'MINI_HOME_APP_STATUS_LABEL
        '
        Me.MINI_HOME_APP_STATUS_LABEL.BackColor = System.Drawing.Color.Transparent
        Me.MINI_HOME_APP_STATUS_LABEL.Font = New System.Drawing.Font("Segoe UI Semibold", 7.25!, System.Drawing.FontStyle.Bold)
        Me.MINI_HOME_APP_STATUS_LABEL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MINI_HOME_APP_STATUS_LABEL.Location = New System.Drawing.Point(0, 58)
        Me.MINI_HOME_APP_STATUS_LABEL.Name = "MINI_HOME_APP_STATUS_LABEL"
        Me.MINI_HOME_APP_STATUS_LABEL.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.MINI_HOME_APP_STATUS_LABEL.Size = New System.Drawing.Size(150, 24)
        Me.MINI_HOME_APP_STATUS_LABEL.TabIndex = 9938
        Me.MINI_HOME_APP_STATUS_LABEL.Text = "APP STATUS:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IDLE"
        '
        'FORM_MINI
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(150, 940)
        Me.ControlBox = False
        Me.Controls.Add(Me.MINI_HOME_APP_STATUS_LABEL)
        Me.Controls.Add(Me.MINI_HOME_SIM_STATUS_LABEL)
        Me.Controls.Add(Me.MINI_HOME_TELDEVIK_LOGO)
        Me.Controls.Add(Me.MINI_HOME_MINI_BUTTON)
        Me.Controls.Add(Me.MINI_HOME_MINIMIZE_BUTTON)
        Me.Controls.Add(Me.MINI_HOME_CLOSE_BUTTON)
        Me.Controls.Add(Me.MINI_TABCONTROL_BUILDS)
        Me.Controls.Add(Me.MINI_FLOW_SIM_LAUNCHERS)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FORM_MINI"
        Me.Padding = New System.Windows.Forms.Padding(11, 74, 11, 13)
        Me.ShowIcon = False
        Me.ShowLeftRect = False
        Me.ShowTitle = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "DCS Updater / Launcher Utility Mini"
        CType(Me.MINI_HOME_TELDEVIK_LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MINI_FLOW_SIM_LAUNCHERS.ResumeLayout(False)
        Me.MINI_TABCONTROL_BUILDS.ResumeLayout(False)
        Me.MINI_TAB_CONTROL_BUILDS_CLIENT.ResumeLayout(False)
        Me.MINI_TAB_CONTROL_BUILDS_SERVER.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
