Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
        Me.Button_HOME_SLOT5_NAME_CLR.Location = New System.Drawing.Point(468, 454)
        Me.Button_HOME_SLOT5_NAME_CLR.Name = "Button_HOME_SLOT5_NAME_CLR"
        Me.Button_HOME_SLOT5_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_NAME_CLR.TabIndex = 1534
        Me.Button_HOME_SLOT5_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT5_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_NAME
        '
        Me.Button_HOME_SLOT5_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT5_NAME.Location = New System.Drawing.Point(443, 454)
        Me.Button_HOME_SLOT5_NAME.Name = "Button_HOME_SLOT5_NAME"
        Me.Button_HOME_SLOT5_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_NAME.TabIndex = 1533
        Me.Button_HOME_SLOT5_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT5_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_SAVE_CLR
        '
        Me.Button_HOME_SLOT5_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT5_SAVE_CLR.Location = New System.Drawing.Point(418, 454)
        Me.Button_HOME_SLOT5_SAVE_CLR.Name = "Button_HOME_SLOT5_SAVE_CLR"
        Me.Button_HOME_SLOT5_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_SAVE_CLR.TabIndex = 1532
        Me.Button_HOME_SLOT5_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT5_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_SAVE
        '
        Me.Button_HOME_SLOT5_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT5_SAVE.Location = New System.Drawing.Point(394, 454)
        Me.Button_HOME_SLOT5_SAVE.Name = "Button_HOME_SLOT5_SAVE"
        Me.Button_HOME_SLOT5_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_SAVE.TabIndex = 1531
        Me.Button_HOME_SLOT5_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT5_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_PATH_CLR
        '
        Me.Button_HOME_SLOT5_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT5_PATH_CLR.Location = New System.Drawing.Point(368, 454)
        Me.Button_HOME_SLOT5_PATH_CLR.Name = "Button_HOME_SLOT5_PATH_CLR"
        Me.Button_HOME_SLOT5_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_PATH_CLR.TabIndex = 1530
        Me.Button_HOME_SLOT5_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT5_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT5_PATH
        '
        Me.Button_HOME_SLOT5_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT5_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT5_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT5_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT5_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT5_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT5_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT5_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT5_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT5_PATH.Location = New System.Drawing.Point(343, 454)
        Me.Button_HOME_SLOT5_PATH.Name = "Button_HOME_SLOT5_PATH"
        Me.Button_HOME_SLOT5_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT5_PATH.TabIndex = 1529
        Me.Button_HOME_SLOT5_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT5_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT5_PATH.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_NAME_CLR
        '
        Me.Button_HOME_SLOT4_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_NAME_CLR.Location = New System.Drawing.Point(468, 347)
        Me.Button_HOME_SLOT4_NAME_CLR.Name = "Button_HOME_SLOT4_NAME_CLR"
        Me.Button_HOME_SLOT4_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_NAME_CLR.TabIndex = 1527
        Me.Button_HOME_SLOT4_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT4_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_NAME
        '
        Me.Button_HOME_SLOT4_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_NAME.Location = New System.Drawing.Point(443, 347)
        Me.Button_HOME_SLOT4_NAME.Name = "Button_HOME_SLOT4_NAME"
        Me.Button_HOME_SLOT4_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_NAME.TabIndex = 1526
        Me.Button_HOME_SLOT4_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT4_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_SAVE_CLR
        '
        Me.Button_HOME_SLOT4_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_SAVE_CLR.Location = New System.Drawing.Point(418, 347)
        Me.Button_HOME_SLOT4_SAVE_CLR.Name = "Button_HOME_SLOT4_SAVE_CLR"
        Me.Button_HOME_SLOT4_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_SAVE_CLR.TabIndex = 1525
        Me.Button_HOME_SLOT4_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT4_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_SAVE
        '
        Me.Button_HOME_SLOT4_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_SAVE.Location = New System.Drawing.Point(394, 347)
        Me.Button_HOME_SLOT4_SAVE.Name = "Button_HOME_SLOT4_SAVE"
        Me.Button_HOME_SLOT4_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_SAVE.TabIndex = 1524
        Me.Button_HOME_SLOT4_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT4_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_PATH_CLR
        '
        Me.Button_HOME_SLOT4_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_PATH_CLR.Location = New System.Drawing.Point(368, 347)
        Me.Button_HOME_SLOT4_PATH_CLR.Name = "Button_HOME_SLOT4_PATH_CLR"
        Me.Button_HOME_SLOT4_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_PATH_CLR.TabIndex = 1523
        Me.Button_HOME_SLOT4_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT4_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT4_PATH
        '
        Me.Button_HOME_SLOT4_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT4_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT4_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT4_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT4_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT4_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT4_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT4_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT4_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT4_PATH.Location = New System.Drawing.Point(343, 347)
        Me.Button_HOME_SLOT4_PATH.Name = "Button_HOME_SLOT4_PATH"
        Me.Button_HOME_SLOT4_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT4_PATH.TabIndex = 1522
        Me.Button_HOME_SLOT4_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT4_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT4_PATH.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_NAME_CLR
        '
        Me.Button_HOME_SLOT3_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_NAME_CLR.Location = New System.Drawing.Point(468, 240)
        Me.Button_HOME_SLOT3_NAME_CLR.Name = "Button_HOME_SLOT3_NAME_CLR"
        Me.Button_HOME_SLOT3_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_NAME_CLR.TabIndex = 1520
        Me.Button_HOME_SLOT3_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT3_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_NAME
        '
        Me.Button_HOME_SLOT3_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_NAME.Location = New System.Drawing.Point(443, 240)
        Me.Button_HOME_SLOT3_NAME.Name = "Button_HOME_SLOT3_NAME"
        Me.Button_HOME_SLOT3_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_NAME.TabIndex = 1519
        Me.Button_HOME_SLOT3_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT3_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_SAVE_CLR
        '
        Me.Button_HOME_SLOT3_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_SAVE_CLR.Location = New System.Drawing.Point(418, 240)
        Me.Button_HOME_SLOT3_SAVE_CLR.Name = "Button_HOME_SLOT3_SAVE_CLR"
        Me.Button_HOME_SLOT3_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_SAVE_CLR.TabIndex = 1518
        Me.Button_HOME_SLOT3_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT3_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_SAVE
        '
        Me.Button_HOME_SLOT3_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_SAVE.Location = New System.Drawing.Point(394, 240)
        Me.Button_HOME_SLOT3_SAVE.Name = "Button_HOME_SLOT3_SAVE"
        Me.Button_HOME_SLOT3_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_SAVE.TabIndex = 1517
        Me.Button_HOME_SLOT3_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT3_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_PATH_CLR
        '
        Me.Button_HOME_SLOT3_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_PATH_CLR.Location = New System.Drawing.Point(368, 240)
        Me.Button_HOME_SLOT3_PATH_CLR.Name = "Button_HOME_SLOT3_PATH_CLR"
        Me.Button_HOME_SLOT3_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_PATH_CLR.TabIndex = 1516
        Me.Button_HOME_SLOT3_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT3_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT3_PATH
        '
        Me.Button_HOME_SLOT3_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT3_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT3_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT3_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT3_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT3_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT3_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT3_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT3_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT3_PATH.Location = New System.Drawing.Point(343, 240)
        Me.Button_HOME_SLOT3_PATH.Name = "Button_HOME_SLOT3_PATH"
        Me.Button_HOME_SLOT3_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT3_PATH.TabIndex = 1515
        Me.Button_HOME_SLOT3_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT3_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT3_PATH.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_NAME_CLR
        '
        Me.Button_HOME_SLOT2_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_NAME_CLR.Location = New System.Drawing.Point(468, 133)
        Me.Button_HOME_SLOT2_NAME_CLR.Name = "Button_HOME_SLOT2_NAME_CLR"
        Me.Button_HOME_SLOT2_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_NAME_CLR.TabIndex = 1513
        Me.Button_HOME_SLOT2_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT2_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_NAME
        '
        Me.Button_HOME_SLOT2_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_NAME.Location = New System.Drawing.Point(443, 133)
        Me.Button_HOME_SLOT2_NAME.Name = "Button_HOME_SLOT2_NAME"
        Me.Button_HOME_SLOT2_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_NAME.TabIndex = 1512
        Me.Button_HOME_SLOT2_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT2_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_SAVE_CLR
        '
        Me.Button_HOME_SLOT2_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_SAVE_CLR.Location = New System.Drawing.Point(418, 133)
        Me.Button_HOME_SLOT2_SAVE_CLR.Name = "Button_HOME_SLOT2_SAVE_CLR"
        Me.Button_HOME_SLOT2_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_SAVE_CLR.TabIndex = 1511
        Me.Button_HOME_SLOT2_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT2_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_SAVE
        '
        Me.Button_HOME_SLOT2_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_SAVE.Location = New System.Drawing.Point(394, 133)
        Me.Button_HOME_SLOT2_SAVE.Name = "Button_HOME_SLOT2_SAVE"
        Me.Button_HOME_SLOT2_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_SAVE.TabIndex = 1510
        Me.Button_HOME_SLOT2_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT2_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_PATH_CLR
        '
        Me.Button_HOME_SLOT2_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_PATH_CLR.Location = New System.Drawing.Point(368, 133)
        Me.Button_HOME_SLOT2_PATH_CLR.Name = "Button_HOME_SLOT2_PATH_CLR"
        Me.Button_HOME_SLOT2_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_PATH_CLR.TabIndex = 1509
        Me.Button_HOME_SLOT2_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT2_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT2_PATH
        '
        Me.Button_HOME_SLOT2_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT2_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT2_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT2_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT2_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT2_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT2_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT2_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT2_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT2_PATH.Location = New System.Drawing.Point(343, 133)
        Me.Button_HOME_SLOT2_PATH.Name = "Button_HOME_SLOT2_PATH"
        Me.Button_HOME_SLOT2_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT2_PATH.TabIndex = 1508
        Me.Button_HOME_SLOT2_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT2_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT2_PATH.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_NAME_CLR
        '
        Me.Button_HOME_SLOT1_NAME_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_NAME_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_NAME_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_NAME_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_NAME_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_NAME_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_NAME_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_NAME_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_NAME_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_NAME_CLR.Location = New System.Drawing.Point(468, 26)
        Me.Button_HOME_SLOT1_NAME_CLR.Name = "Button_HOME_SLOT1_NAME_CLR"
        Me.Button_HOME_SLOT1_NAME_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_NAME_CLR.TabIndex = 1506
        Me.Button_HOME_SLOT1_NAME_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_NAME_CLR, "Clear Slot Name")
        Me.Button_HOME_SLOT1_NAME_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_NAME
        '
        Me.Button_HOME_SLOT1_NAME.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_NAME.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_NAME.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_NAME.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_NAME.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_NAME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_NAME.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_NAME.Location = New System.Drawing.Point(443, 26)
        Me.Button_HOME_SLOT1_NAME.Name = "Button_HOME_SLOT1_NAME"
        Me.Button_HOME_SLOT1_NAME.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_NAME.TabIndex = 1505
        Me.Button_HOME_SLOT1_NAME.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_NAME, "Rename / Set Slot Name")
        Me.Button_HOME_SLOT1_NAME.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_SAVE_CLR
        '
        Me.Button_HOME_SLOT1_SAVE_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_SAVE_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_SAVE_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_SAVE_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_SAVE_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_SAVE_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_SAVE_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_SAVE_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_SAVE_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_SAVE_CLR.Location = New System.Drawing.Point(418, 26)
        Me.Button_HOME_SLOT1_SAVE_CLR.Name = "Button_HOME_SLOT1_SAVE_CLR"
        Me.Button_HOME_SLOT1_SAVE_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_SAVE_CLR.TabIndex = 1504
        Me.Button_HOME_SLOT1_SAVE_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_SAVE_CLR, "Clear Saved Games Folder")
        Me.Button_HOME_SLOT1_SAVE_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_SAVE
        '
        Me.Button_HOME_SLOT1_SAVE.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_SAVE.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_SAVE.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_SAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_SAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_SAVE.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_SAVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_SAVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_SAVE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_SAVE.Location = New System.Drawing.Point(394, 26)
        Me.Button_HOME_SLOT1_SAVE.Name = "Button_HOME_SLOT1_SAVE"
        Me.Button_HOME_SLOT1_SAVE.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_SAVE.TabIndex = 1503
        Me.Button_HOME_SLOT1_SAVE.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_SAVE, "Browse / Set Saved Games Folder")
        Me.Button_HOME_SLOT1_SAVE.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_PATH_CLR
        '
        Me.Button_HOME_SLOT1_PATH_CLR.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_PATH_CLR.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_PATH_CLR.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_PATH_CLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_PATH_CLR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_PATH_CLR.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_PATH_CLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_PATH_CLR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_PATH_CLR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_PATH_CLR.Location = New System.Drawing.Point(368, 26)
        Me.Button_HOME_SLOT1_PATH_CLR.Name = "Button_HOME_SLOT1_PATH_CLR"
        Me.Button_HOME_SLOT1_PATH_CLR.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_PATH_CLR.TabIndex = 1502
        Me.Button_HOME_SLOT1_PATH_CLR.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_PATH_CLR, "Clear Sim Folder")
        Me.Button_HOME_SLOT1_PATH_CLR.UseVisualStyleBackColor = False
        '
        'Button_HOME_SLOT1_PATH
        '
        Me.Button_HOME_SLOT1_PATH.BackColor = System.Drawing.Color.White
        Me.Button_HOME_SLOT1_PATH.BackgroundImage = CType(resources.GetObject("Button_HOME_SLOT1_PATH.BackgroundImage"), System.Drawing.Image)
        Me.Button_HOME_SLOT1_PATH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_HOME_SLOT1_PATH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_HOME_SLOT1_PATH.FlatAppearance.BorderSize = 0
        Me.Button_HOME_SLOT1_PATH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_HOME_SLOT1_PATH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_HOME_SLOT1_PATH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_HOME_SLOT1_PATH.Location = New System.Drawing.Point(343, 26)
        Me.Button_HOME_SLOT1_PATH.Name = "Button_HOME_SLOT1_PATH"
        Me.Button_HOME_SLOT1_PATH.Size = New System.Drawing.Size(18, 18)
        Me.Button_HOME_SLOT1_PATH.TabIndex = 1501
        Me.Button_HOME_SLOT1_PATH.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_HOME_SLOT1_PATH, "Browse / Set Sim Folder")
        Me.Button_HOME_SLOT1_PATH.UseVisualStyleBackColor = False
        '
        'TextBox_PRESET_DATA_CLEAN
        '
        Me.TextBox_PRESET_DATA_CLEAN.Location = New System.Drawing.Point(1187, 587)
        Me.TextBox_PRESET_DATA_CLEAN.Name = "TextBox_PRESET_DATA_CLEAN"
        Me.TextBox_PRESET_DATA_CLEAN.Size = New System.Drawing.Size(23, 23)
        Me.TextBox_PRESET_DATA_CLEAN.TabIndex = 1132
        Me.TextBox_PRESET_DATA_CLEAN.TabStop = False
        Me.TextBox_PRESET_DATA_CLEAN.Visible = False
        '
        'MetroSetDivider_HOME_001
        '
        Me.MetroSetDivider_HOME_001.IsDerivedStyle = True
        Me.MetroSetDivider_HOME_001.Location = New System.Drawing.Point(515, 20)
        Me.MetroSetDivider_HOME_001.Name = "MetroSetDivider_HOME_001"
        Me.MetroSetDivider_HOME_001.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.MetroSetDivider_HOME_001.Size = New System.Drawing.Size(4, 640)
        Me.MetroSetDivider_HOME_001.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_HOME_001.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_HOME_001.TabIndex = 1112
        Me.MetroSetDivider_HOME_001.TabStop = False
        Me.MetroSetDivider_HOME_001.Text = "MetroSetDivider6"
        Me.MetroSetDivider_HOME_001.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_HOME_001.ThemeName = "MetroLight"
        Me.MetroSetDivider_HOME_001.Thickness = 1
        '
        'TextBox_HTML_CLEAN_STG2
        '
        Me.TextBox_HTML_CLEAN_STG2.Location = New System.Drawing.Point(1187, 634)
        Me.TextBox_HTML_CLEAN_STG2.Name = "TextBox_HTML_CLEAN_STG2"
        Me.TextBox_HTML_CLEAN_STG2.Size = New System.Drawing.Size(23, 23)
        Me.TextBox_HTML_CLEAN_STG2.TabIndex = 1101
        Me.TextBox_HTML_CLEAN_STG2.TabStop = False
        Me.TextBox_HTML_CLEAN_STG2.Visible = False
        '
        'TextBox_HTML_CLEAN_STG1
        '
        Me.TextBox_HTML_CLEAN_STG1.Location = New System.Drawing.Point(1187, 610)
        Me.TextBox_HTML_CLEAN_STG1.Name = "TextBox_HTML_CLEAN_STG1"
        Me.TextBox_HTML_CLEAN_STG1.Size = New System.Drawing.Size(23, 23)
        Me.TextBox_HTML_CLEAN_STG1.TabIndex = 1100
        Me.TextBox_HTML_CLEAN_STG1.TabStop = False
        Me.TextBox_HTML_CLEAN_STG1.Visible = False
        '
        'MetroSetLabel_JTMODS
        '
        Me.MetroSetLabel_JTMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_JTMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS.IsDerivedStyle = True
        Me.MetroSetLabel_JTMODS.Location = New System.Drawing.Point(928, 350)
        Me.MetroSetLabel_JTMODS.Name = "MetroSetLabel_JTMODS"
        Me.MetroSetLabel_JTMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_JTMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_JTMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_JTMODS.TabIndex = 1234
        Me.MetroSetLabel_JTMODS.Text = "0"
        Me.MetroSetLabel_JTMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_JTMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_UTMODS
        '
        Me.MetroSetLabel_UTMODS.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_UTMODS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UTMODS.IsDerivedStyle = True
        Me.MetroSetLabel_UTMODS.Location = New System.Drawing.Point(928, 485)
        Me.MetroSetLabel_UTMODS.Name = "MetroSetLabel_UTMODS"
        Me.MetroSetLabel_UTMODS.Size = New System.Drawing.Size(28, 14)
        Me.MetroSetLabel_UTMODS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_UTMODS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_UTMODS.TabIndex = 1265
        Me.MetroSetLabel_UTMODS.Text = "0"
        Me.MetroSetLabel_UTMODS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_UTMODS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_UTMODS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_VERSIONS
        '
        Me.MetroSetLabel_HOME_VERSIONS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_HOME_VERSIONS.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_VERSIONS.Location = New System.Drawing.Point(905, 550)
        Me.MetroSetLabel_HOME_VERSIONS.Name = "MetroSetLabel_HOME_VERSIONS"
        Me.MetroSetLabel_HOME_VERSIONS.Size = New System.Drawing.Size(172, 21)
        Me.MetroSetLabel_HOME_VERSIONS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_VERSIONS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_VERSIONS.TabIndex = 1226
        Me.MetroSetLabel_HOME_VERSIONS.Text = "Latest Versions Available"
        Me.MetroSetLabel_HOME_VERSIONS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_VERSIONS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_FC_MAC
        '
        Me.MetroSetLabel_HOME_FC_MAC.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_FC_MAC.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_FC_MAC.Location = New System.Drawing.Point(961, 395)
        Me.MetroSetLabel_HOME_FC_MAC.Name = "MetroSetLabel_HOME_FC_MAC"
        Me.MetroSetLabel_HOME_FC_MAC.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_FC_MAC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_FC_MAC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_FC_MAC.TabIndex = 1245
        Me.MetroSetLabel_HOME_FC_MAC.Text = "FC3 / MAC Aircraft Modules Installed"
        Me.MetroSetLabel_HOME_FC_MAC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_FC_MAC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_FC_MAC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_DISCONTINUED
        '
        Me.MetroSetLabel_HOME_DISCONTINUED.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_DISCONTINUED.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_DISCONTINUED.Location = New System.Drawing.Point(961, 470)
        Me.MetroSetLabel_HOME_DISCONTINUED.Name = "MetroSetLabel_HOME_DISCONTINUED"
        Me.MetroSetLabel_HOME_DISCONTINUED.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_DISCONTINUED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_DISCONTINUED.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_DISCONTINUED.TabIndex = 1260
        Me.MetroSetLabel_HOME_DISCONTINUED.Text = "Discontinued Modules Installed"
        Me.MetroSetLabel_HOME_DISCONTINUED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_DISCONTINUED.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_DISCONTINUED.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_UTILITY
        '
        Me.MetroSetLabel_HOME_UTILITY.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_UTILITY.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_UTILITY.Location = New System.Drawing.Point(961, 485)
        Me.MetroSetLabel_HOME_UTILITY.Name = "MetroSetLabel_HOME_UTILITY"
        Me.MetroSetLabel_HOME_UTILITY.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_UTILITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_UTILITY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_UTILITY.TabIndex = 1264
        Me.MetroSetLabel_HOME_UTILITY.Text = "Utility Modules Installed"
        Me.MetroSetLabel_HOME_UTILITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_UTILITY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_UTILITY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_UNLICENSED
        '
        Me.MetroSetLabel_HOME_UNLICENSED.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_UNLICENSED.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_UNLICENSED.Location = New System.Drawing.Point(961, 500)
        Me.MetroSetLabel_HOME_UNLICENSED.Name = "MetroSetLabel_HOME_UNLICENSED"
        Me.MetroSetLabel_HOME_UNLICENSED.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_UNLICENSED.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_UNLICENSED.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_UNLICENSED.TabIndex = 1266
        Me.MetroSetLabel_HOME_UNLICENSED.Text = "Unlicensed Modules Installed"
        Me.MetroSetLabel_HOME_UNLICENSED.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_UNLICENSED.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_UNLICENSED.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_TOTAL
        '
        Me.MetroSetLabel_HOME_TOTAL.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_TOTAL.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_TOTAL.Location = New System.Drawing.Point(961, 520)
        Me.MetroSetLabel_HOME_TOTAL.Name = "MetroSetLabel_HOME_TOTAL"
        Me.MetroSetLabel_HOME_TOTAL.Size = New System.Drawing.Size(219, 14)
        Me.MetroSetLabel_HOME_TOTAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_TOTAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_TOTAL.TabIndex = 1247
        Me.MetroSetLabel_HOME_TOTAL.Text = "Total Modules Installed"
        Me.MetroSetLabel_HOME_TOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_TOTAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_TOTAL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_TECH
        '
        Me.MetroSetLabel_HOME_TECH.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_TECH.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_TECH.Location = New System.Drawing.Point(961, 455)
        Me.MetroSetLabel_HOME_TECH.Name = "MetroSetLabel_HOME_TECH"
        Me.MetroSetLabel_HOME_TECH.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_TECH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_TECH.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_TECH.TabIndex = 1243
        Me.MetroSetLabel_HOME_TECH.Text = "Technology Modules Installed"
        Me.MetroSetLabel_HOME_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_TECH.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_ASSET
        '
        Me.MetroSetLabel_HOME_ASSET.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_ASSET.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_ASSET.Location = New System.Drawing.Point(961, 440)
        Me.MetroSetLabel_HOME_ASSET.Name = "MetroSetLabel_HOME_ASSET"
        Me.MetroSetLabel_HOME_ASSET.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_ASSET.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_ASSET.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_ASSET.TabIndex = 1241
        Me.MetroSetLabel_HOME_ASSET.Text = "Asset Pack Modules Installed"
        Me.MetroSetLabel_HOME_ASSET.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_ASSET.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_ASSET.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_THEATER
        '
        Me.MetroSetLabel_HOME_THEATER.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_THEATER.IsDerivedStyle = True
        Me.MetroSetLabel_HOME_THEATER.Location = New System.Drawing.Point(961, 425)
        Me.MetroSetLabel_HOME_THEATER.Name = "MetroSetLabel_HOME_THEATER"
        Me.MetroSetLabel_HOME_THEATER.Size = New System.Drawing.Size(218, 14)
        Me.MetroSetLabel_HOME_THEATER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_HOME_THEATER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_HOME_THEATER.TabIndex = 1239
        Me.MetroSetLabel_HOME_THEATER.Text = "Theater Modules Installed"
        Me.MetroSetLabel_HOME_THEATER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_HOME_THEATER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_HOME_THEATER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_HOME_CAMP
        '
        Me.MetroSetLabel_HOME_CAMP.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MetroSetLabel_HOME_CAMP.IsDerivedStyle = True
    End Sub

End Class
