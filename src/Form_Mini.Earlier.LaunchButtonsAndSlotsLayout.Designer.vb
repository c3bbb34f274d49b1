<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Mini
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Button_HOME_DEDSERV_GUI = New Button()
        CheckBox_MT_MODE_ENABLE = New CheckBox()
        Button_HOME_MODELVIEWER = New Button()
        Button_HOME_LAUNCH_VR_ON = New Button()
        Button_HOME_DEDSERV = New Button()
        Button_HOME_LAUNCH_VR_OFF = New Button()
        Button_HOME_CLEAN = New Button()
        Button_HOME_UPDATE = New Button()
        Button_HOME_REPAIR = New Button()
        Button_HOME_LAUNCH = New Button()
        Button_MINI_SLOT1 = New Button()
        Button_MINI_SLOT2 = New Button()
        Button_MINI_SLOT4 = New Button()
        Button_MINI_SLOT3 = New Button()
        Button_MINI_SLOT6 = New Button()
        Button_MINI_SLOT5 = New Button()
        Button_HOME_MINI = New Button()
        Button_HOME_MINIMIZE = New Button()
        Button_HOME_CLOSE = New Button()
        ToolTip_Mini = New ToolTip(components)
        MetroSetDivider_BUILD_MANAGEMENT_001 = New MetroSet_UI.Controls.MetroSetDivider()
        PictureBox_TELDEVIK = New PictureBox()
        MetroSetDivider_DEDICATED_SERVER = New MetroSet_UI.Controls.MetroSetDivider()
        MetroSetDivider_BUILD_UPDATE = New MetroSet_UI.Controls.MetroSetDivider()
        MetroSetDivider_BUILD_MODELVIEWER = New MetroSet_UI.Controls.MetroSetDivider()
        Label_STATUS = New Label()
        CType(PictureBox_TELDEVIK, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Button_HOME_DEDSERV_GUI
        ' 
        Button_HOME_DEDSERV_GUI.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_DEDSERV_GUI.Cursor = Cursors.Hand
        Button_HOME_DEDSERV_GUI.FlatStyle = FlatStyle.Flat
        Button_HOME_DEDSERV_GUI.Font = New Font("Segoe UI", 8.25F)
        Button_HOME_DEDSERV_GUI.ForeColor = Color.Black
        Button_HOME_DEDSERV_GUI.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_DEDSERV_GUI.Location = New Point(5, 246)
        Button_HOME_DEDSERV_GUI.Name = "Button_HOME_DEDSERV_GUI"
        Button_HOME_DEDSERV_GUI.Size = New Size(140, 38)
        Button_HOME_DEDSERV_GUI.TabIndex = 9910
        Button_HOME_DEDSERV_GUI.Text = "DEDICATED" & vbCrLf & "SERVER GUI"
        Button_HOME_DEDSERV_GUI.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_DEDSERV_GUI.UseVisualStyleBackColor = True
        ' 
        ' CheckBox_MT_MODE_ENABLE
        ' 
        CheckBox_MT_MODE_ENABLE.Appearance = Appearance.Button
        CheckBox_MT_MODE_ENABLE.AutoSize = True
        CheckBox_MT_MODE_ENABLE.FlatStyle = FlatStyle.Flat
        CheckBox_MT_MODE_ENABLE.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CheckBox_MT_MODE_ENABLE.ImageAlign = ContentAlignment.MiddleLeft
        CheckBox_MT_MODE_ENABLE.Location = New Point(5, 165)
        CheckBox_MT_MODE_ENABLE.Margin = New Padding(0)
        CheckBox_MT_MODE_ENABLE.Name = "CheckBox_MT_MODE_ENABLE"
        CheckBox_MT_MODE_ENABLE.Size = New Size(131, 23)
        CheckBox_MT_MODE_ENABLE.TabIndex = 9908
        CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
        CheckBox_MT_MODE_ENABLE.TextAlign = ContentAlignment.TopCenter
        CheckBox_MT_MODE_ENABLE.TextImageRelation = TextImageRelation.ImageBeforeText
        CheckBox_MT_MODE_ENABLE.UseVisualStyleBackColor = False
        ' 
        ' Button_HOME_MODELVIEWER
        ' 
        Button_HOME_MODELVIEWER.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_MODELVIEWER.Cursor = Cursors.Hand
        Button_HOME_MODELVIEWER.FlatStyle = FlatStyle.Flat
        Button_HOME_MODELVIEWER.Font = New Font("Segoe UI", 8.25F)
        Button_HOME_MODELVIEWER.ForeColor = Color.Black
        Button_HOME_MODELVIEWER.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_MODELVIEWER.Location = New Point(5, 430)
        Button_HOME_MODELVIEWER.Name = "Button_HOME_MODELVIEWER"
        Button_HOME_MODELVIEWER.Size = New Size(140, 38)
        Button_HOME_MODELVIEWER.TabIndex = 9914
        Button_HOME_MODELVIEWER.Text = "MODEL" & vbCrLf & "VIEWER"
        Button_HOME_MODELVIEWER.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_MODELVIEWER.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_LAUNCH_VR_ON
        ' 
        Button_HOME_LAUNCH_VR_ON.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_LAUNCH_VR_ON.Cursor = Cursors.Hand
        Button_HOME_LAUNCH_VR_ON.FlatStyle = FlatStyle.Flat
        Button_HOME_LAUNCH_VR_ON.Font = New Font("Segoe UI", 8.25F)
        Button_HOME_LAUNCH_VR_ON.ForeColor = Color.Black
        Button_HOME_LAUNCH_VR_ON.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_LAUNCH_VR_ON.Location = New Point(5, 122)
        Button_HOME_LAUNCH_VR_ON.Name = "Button_HOME_LAUNCH_VR_ON"
        Button_HOME_LAUNCH_VR_ON.Size = New Size(66, 38)
        Button_HOME_LAUNCH_VR_ON.TabIndex = 9906
        Button_HOME_LAUNCH_VR_ON.Text = "LAUNCH" & vbCrLf & "VR ON"
        Button_HOME_LAUNCH_VR_ON.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_LAUNCH_VR_ON.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_DEDSERV
        ' 
        Button_HOME_DEDSERV.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_DEDSERV.Cursor = Cursors.Hand
        Button_HOME_DEDSERV.FlatStyle = FlatStyle.Flat
        Button_HOME_DEDSERV.Font = New Font("Segoe UI", 8.25F)
        Button_HOME_DEDSERV.ForeColor = Color.Black
        Button_HOME_DEDSERV.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_DEDSERV.Location = New Point(5, 203)
        Button_HOME_DEDSERV.Name = "Button_HOME_DEDSERV"
        Button_HOME_DEDSERV.Size = New Size(140, 38)
        Button_HOME_DEDSERV.TabIndex = 9909
        Button_HOME_DEDSERV.Text = "DEDICATED" & vbCrLf & "SERVER MODE"
        Button_HOME_DEDSERV.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_DEDSERV.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_LAUNCH_VR_OFF
        ' 
        Button_HOME_LAUNCH_VR_OFF.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_LAUNCH_VR_OFF.Cursor = Cursors.Hand
        Button_HOME_LAUNCH_VR_OFF.FlatStyle = FlatStyle.Flat
        Button_HOME_LAUNCH_VR_OFF.Font = New Font("Segoe UI", 8.25F)
        Button_HOME_LAUNCH_VR_OFF.ForeColor = Color.Black
        Button_HOME_LAUNCH_VR_OFF.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_LAUNCH_VR_OFF.Location = New Point(79, 122)
        Button_HOME_LAUNCH_VR_OFF.Name = "Button_HOME_LAUNCH_VR_OFF"
        Button_HOME_LAUNCH_VR_OFF.Size = New Size(66, 38)
        Button_HOME_LAUNCH_VR_OFF.TabIndex = 9907
        Button_HOME_LAUNCH_VR_OFF.Text = "LAUNCH" & vbCrLf & "VR OFF"
        Button_HOME_LAUNCH_VR_OFF.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_LAUNCH_VR_OFF.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_CLEAN
        ' 
        Button_HOME_CLEAN.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_CLEAN.Cursor = Cursors.Hand
        Button_HOME_CLEAN.FlatStyle = FlatStyle.Flat
        Button_HOME_CLEAN.Font = New Font("Segoe UI", 12.25F)
        Button_HOME_CLEAN.ForeColor = Color.Black
        Button_HOME_CLEAN.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_CLEAN.Location = New Point(5, 380)
        Button_HOME_CLEAN.Name = "Button_HOME_CLEAN"
        Button_HOME_CLEAN.Size = New Size(140, 36)
        Button_HOME_CLEAN.TabIndex = 9913
        Button_HOME_CLEAN.Text = "CLEAN"
        Button_HOME_CLEAN.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_CLEAN.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_UPDATE
        ' 
        Button_HOME_UPDATE.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_UPDATE.Cursor = Cursors.Hand
        Button_HOME_UPDATE.FlatStyle = FlatStyle.Flat
        Button_HOME_UPDATE.Font = New Font("Segoe UI", 12.25F)
        Button_HOME_UPDATE.ForeColor = Color.Black
        Button_HOME_UPDATE.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_UPDATE.Location = New Point(5, 298)
        Button_HOME_UPDATE.Name = "Button_HOME_UPDATE"
        Button_HOME_UPDATE.Size = New Size(140, 36)
        Button_HOME_UPDATE.TabIndex = 9911
        Button_HOME_UPDATE.Text = "UPDATE"
        Button_HOME_UPDATE.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_UPDATE.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_REPAIR
        ' 
        Button_HOME_REPAIR.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_REPAIR.Cursor = Cursors.Hand
        Button_HOME_REPAIR.FlatStyle = FlatStyle.Flat
        Button_HOME_REPAIR.Font = New Font("Segoe UI", 12.25F)
        Button_HOME_REPAIR.ForeColor = Color.Black
        Button_HOME_REPAIR.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_REPAIR.Location = New Point(5, 339)
        Button_HOME_REPAIR.Name = "Button_HOME_REPAIR"
        Button_HOME_REPAIR.Size = New Size(140, 36)
        Button_HOME_REPAIR.TabIndex = 9912
        Button_HOME_REPAIR.Text = "REPAIR"
        Button_HOME_REPAIR.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_REPAIR.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_LAUNCH
        ' 
        Button_HOME_LAUNCH.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_LAUNCH.Cursor = Cursors.Hand
        Button_HOME_LAUNCH.FlatStyle = FlatStyle.Flat
        Button_HOME_LAUNCH.Font = New Font("Segoe UI", 12.25F)
        Button_HOME_LAUNCH.ForeColor = Color.Black
        Button_HOME_LAUNCH.ImageAlign = ContentAlignment.MiddleRight
        Button_HOME_LAUNCH.Location = New Point(5, 81)
        Button_HOME_LAUNCH.Name = "Button_HOME_LAUNCH"
        Button_HOME_LAUNCH.Size = New Size(140, 36)
        Button_HOME_LAUNCH.TabIndex = 9905
        Button_HOME_LAUNCH.Text = "LAUNCH"
        Button_HOME_LAUNCH.TextAlign = ContentAlignment.MiddleLeft
        Button_HOME_LAUNCH.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT1
        ' 
        Button_MINI_SLOT1.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT1.Cursor = Cursors.Hand
        Button_MINI_SLOT1.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT1.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT1.ForeColor = Color.Black
        Button_MINI_SLOT1.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT1.Location = New Point(5, 482)
        Button_MINI_SLOT1.Name = "Button_MINI_SLOT1"
        Button_MINI_SLOT1.Size = New Size(140, 63)
        Button_MINI_SLOT1.TabIndex = 9919
        Button_MINI_SLOT1.Text = "SIM SLOT# 1"
        Button_MINI_SLOT1.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT1.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT2
        ' 
        Button_MINI_SLOT2.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT2.Cursor = Cursors.Hand
        Button_MINI_SLOT2.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT2.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT2.ForeColor = Color.Black
        Button_MINI_SLOT2.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT2.Location = New Point(5, 550)
        Button_MINI_SLOT2.Name = "Button_MINI_SLOT2"
        Button_MINI_SLOT2.Size = New Size(140, 63)
        Button_MINI_SLOT2.TabIndex = 9920
        Button_MINI_SLOT2.Text = "SIM SLOT# 2"
        Button_MINI_SLOT2.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT2.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT4
        ' 
        Button_MINI_SLOT4.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT4.Cursor = Cursors.Hand
        Button_MINI_SLOT4.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT4.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT4.ForeColor = Color.Black
        Button_MINI_SLOT4.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT4.Location = New Point(5, 686)
        Button_MINI_SLOT4.Name = "Button_MINI_SLOT4"
        Button_MINI_SLOT4.Size = New Size(140, 63)
        Button_MINI_SLOT4.TabIndex = 9922
        Button_MINI_SLOT4.Text = "SIM SLOT# 4"
        Button_MINI_SLOT4.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT4.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT3
        ' 
        Button_MINI_SLOT3.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT3.Cursor = Cursors.Hand
        Button_MINI_SLOT3.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT3.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT3.ForeColor = Color.Black
        Button_MINI_SLOT3.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT3.Location = New Point(5, 618)
        Button_MINI_SLOT3.Name = "Button_MINI_SLOT3"
        Button_MINI_SLOT3.Size = New Size(140, 63)
        Button_MINI_SLOT3.TabIndex = 9921
        Button_MINI_SLOT3.Text = "SIM SLOT# 3"
        Button_MINI_SLOT3.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT3.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT6
        ' 
        Button_MINI_SLOT6.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT6.Cursor = Cursors.Hand
        Button_MINI_SLOT6.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT6.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT6.ForeColor = Color.Black
        Button_MINI_SLOT6.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT6.Location = New Point(5, 822)
        Button_MINI_SLOT6.Name = "Button_MINI_SLOT6"
        Button_MINI_SLOT6.Size = New Size(140, 63)
        Button_MINI_SLOT6.TabIndex = 9924
        Button_MINI_SLOT6.Text = "SIM SLOT# 6"
        Button_MINI_SLOT6.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT6.UseVisualStyleBackColor = True
        ' 
        ' Button_MINI_SLOT5
        ' 
        Button_MINI_SLOT5.BackgroundImageLayout = ImageLayout.Stretch
        Button_MINI_SLOT5.Cursor = Cursors.Hand
        Button_MINI_SLOT5.FlatStyle = FlatStyle.Flat
        Button_MINI_SLOT5.Font = New Font("Segoe UI", 6.25F)
        Button_MINI_SLOT5.ForeColor = Color.Black
        Button_MINI_SLOT5.ImageAlign = ContentAlignment.BottomRight
        Button_MINI_SLOT5.Location = New Point(5, 754)
        Button_MINI_SLOT5.Name = "Button_MINI_SLOT5"
        Button_MINI_SLOT5.Size = New Size(140, 63)
        Button_MINI_SLOT5.TabIndex = 9923
        Button_MINI_SLOT5.Text = "SIM SLOT# 5"
        Button_MINI_SLOT5.TextAlign = ContentAlignment.TopLeft
        Button_MINI_SLOT5.UseVisualStyleBackColor = True
        ' 
        ' Button_HOME_MINI
        ' 
        Button_HOME_MINI.BackColor = Color.Transparent
        Button_HOME_MINI.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_MINI.Cursor = Cursors.Hand
        Button_HOME_MINI.FlatAppearance.BorderSize = 0
        Button_HOME_MINI.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(98), CByte(150), CByte(178))
        Button_HOME_MINI.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(191), CByte(205), CByte(219))
        Button_HOME_MINI.FlatStyle = FlatStyle.Flat
        Button_HOME_MINI.Font = New Font("Segoe UI", 14F)
        Button_HOME_MINI.ForeColor = Color.Black
        Button_HOME_MINI.ImeMode = ImeMode.NoControl
        Button_HOME_MINI.Location = New Point(89, 0)
        Button_HOME_MINI.Name = "Button_HOME_MINI"
        Button_HOME_MINI.Size = New Size(27, 29)
        Button_HOME_MINI.TabIndex = 9927
        Button_HOME_MINI.Text = "■"
        ToolTip_Mini.SetToolTip(Button_HOME_MINI, "Toggle to Full UI")
        Button_HOME_MINI.UseCompatibleTextRendering = True
        Button_HOME_MINI.UseVisualStyleBackColor = False
        ' 
        ' Button_HOME_MINIMIZE
        ' 
        Button_HOME_MINIMIZE.BackColor = Color.Transparent
        Button_HOME_MINIMIZE.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_MINIMIZE.Cursor = Cursors.Hand
        Button_HOME_MINIMIZE.FlatAppearance.BorderSize = 0
        Button_HOME_MINIMIZE.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(98), CByte(150), CByte(178))
        Button_HOME_MINIMIZE.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(191), CByte(205), CByte(219))
        Button_HOME_MINIMIZE.FlatStyle = FlatStyle.Flat
        Button_HOME_MINIMIZE.Font = New Font("Segoe UI", 14F)
        Button_HOME_MINIMIZE.ForeColor = Color.Black
        Button_HOME_MINIMIZE.ImeMode = ImeMode.NoControl
        Button_HOME_MINIMIZE.Location = New Point(57, 0)
        Button_HOME_MINIMIZE.Name = "Button_HOME_MINIMIZE"
        Button_HOME_MINIMIZE.Size = New Size(27, 27)
        Button_HOME_MINIMIZE.TabIndex = 9925
        Button_HOME_MINIMIZE.Text = "_"
        ToolTip_Mini.SetToolTip(Button_HOME_MINIMIZE, "Minimize Mini App")
        Button_HOME_MINIMIZE.UseCompatibleTextRendering = True
        Button_HOME_MINIMIZE.UseVisualStyleBackColor = False
        ' 
        ' Button_HOME_CLOSE
        ' 
        Button_HOME_CLOSE.BackColor = Color.Transparent
        Button_HOME_CLOSE.BackgroundImageLayout = ImageLayout.Stretch
        Button_HOME_CLOSE.Cursor = Cursors.Hand
        Button_HOME_CLOSE.FlatAppearance.BorderSize = 0
        Button_HOME_CLOSE.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(98), CByte(150), CByte(178))
        Button_HOME_CLOSE.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(191), CByte(205), CByte(219))
        Button_HOME_CLOSE.FlatStyle = FlatStyle.Flat
        Button_HOME_CLOSE.Font = New Font("Segoe UI", 20F)
        Button_HOME_CLOSE.ForeColor = Color.Black
        Button_HOME_CLOSE.ImeMode = ImeMode.NoControl
        Button_HOME_CLOSE.Location = New Point(122, 0)
        Button_HOME_CLOSE.Name = "Button_HOME_CLOSE"
        Button_HOME_CLOSE.Size = New Size(27, 27)
        Button_HOME_CLOSE.TabIndex = 9926
        Button_HOME_CLOSE.Text = "×"
        ToolTip_Mini.SetToolTip(Button_HOME_CLOSE, "Close Mini App and Restore Full App")
        Button_HOME_CLOSE.UseCompatibleTextRendering = True
        Button_HOME_CLOSE.UseVisualStyleBackColor = False
        ' 
        ' MetroSetDivider_BUILD_MANAGEMENT_001
        ' 
        MetroSetDivider_BUILD_MANAGEMENT_001.Anchor = AnchorStyles.None
        MetroSetDivider_BUILD_MANAGEMENT_001.IsDerivedStyle = True
        MetroSetDivider_BUILD_MANAGEMENT_001.Location = New Point(11, 194)
        MetroSetDivider_BUILD_MANAGEMENT_001.Margin = New Padding(0)
        MetroSetDivider_BUILD_MANAGEMENT_001.Name = "MetroSetDivider_BUILD_MANAGEMENT_001"
        MetroSetDivider_BUILD_MANAGEMENT_001.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        MetroSetDivider_BUILD_MANAGEMENT_001.Size = New Size(126, 4)
        MetroSetDivider_BUILD_MANAGEMENT_001.Style = MetroSet_UI.Enums.Style.Light
        MetroSetDivider_BUILD_MANAGEMENT_001.StyleManager = Nothing
        MetroSetDivider_BUILD_MANAGEMENT_001.TabIndex = 9928
        MetroSetDivider_BUILD_MANAGEMENT_001.TabStop = False
        MetroSetDivider_BUILD_MANAGEMENT_001.ThemeAuthor = "Narwin"
        MetroSetDivider_BUILD_MANAGEMENT_001.ThemeName = "MetroLight"
        MetroSetDivider_BUILD_MANAGEMENT_001.Thickness = 1
        ' 
        ' PictureBox_TELDEVIK
        ' 
        PictureBox_TELDEVIK.Image = My.Resources.Resources.TELDEVIK_2023_LOGO
        PictureBox_TELDEVIK.Location = New Point(5, 29)
        PictureBox_TELDEVIK.Name = "PictureBox_TELDEVIK"
        PictureBox_TELDEVIK.Size = New Size(140, 30)
        PictureBox_TELDEVIK.SizeMode = PictureBoxSizeMode.Zoom
        PictureBox_TELDEVIK.TabIndex = 9929
        PictureBox_TELDEVIK.TabStop = False
        ' 
        ' MetroSetDivider_DEDICATED_SERVER
        ' 
        MetroSetDivider_DEDICATED_SERVER.Anchor = AnchorStyles.None
        MetroSetDivider_DEDICATED_SERVER.IsDerivedStyle = True
        MetroSetDivider_DEDICATED_SERVER.Location = New Point(12, 289)
        MetroSetDivider_DEDICATED_SERVER.Margin = New Padding(0)
        MetroSetDivider_DEDICATED_SERVER.Name = "MetroSetDivider_DEDICATED_SERVER"
        MetroSetDivider_DEDICATED_SERVER.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        MetroSetDivider_DEDICATED_SERVER.Size = New Size(126, 4)
        MetroSetDivider_DEDICATED_SERVER.Style = MetroSet_UI.Enums.Style.Light
        MetroSetDivider_DEDICATED_SERVER.StyleManager = Nothing
        MetroSetDivider_DEDICATED_SERVER.TabIndex = 9930
        MetroSetDivider_DEDICATED_SERVER.TabStop = False
        MetroSetDivider_DEDICATED_SERVER.ThemeAuthor = "Narwin"
        MetroSetDivider_DEDICATED_SERVER.ThemeName = "MetroLight"
        MetroSetDivider_DEDICATED_SERVER.Thickness = 1
        ' 
        ' MetroSetDivider_BUILD_UPDATE
        ' 
        MetroSetDivider_BUILD_UPDATE.Anchor = AnchorStyles.None
        MetroSetDivider_BUILD_UPDATE.IsDerivedStyle = True
        MetroSetDivider_BUILD_UPDATE.Location = New Point(12, 421)
        MetroSetDivider_BUILD_UPDATE.Margin = New Padding(0)
        MetroSetDivider_BUILD_UPDATE.Name = "MetroSetDivider_BUILD_UPDATE"
        MetroSetDivider_BUILD_UPDATE.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        MetroSetDivider_BUILD_UPDATE.Size = New Size(126, 4)
        MetroSetDivider_BUILD_UPDATE.Style = MetroSet_UI.Enums.Style.Light
        MetroSetDivider_BUILD_UPDATE.StyleManager = Nothing
        MetroSetDivider_BUILD_UPDATE.TabIndex = 9931
        MetroSetDivider_BUILD_UPDATE.TabStop = False
        MetroSetDivider_BUILD_UPDATE.ThemeAuthor = "Narwin"
        MetroSetDivider_BUILD_UPDATE.ThemeName = "MetroLight"
        MetroSetDivider_BUILD_UPDATE.Thickness = 1
        ' 
        ' MetroSetDivider_BUILD_MODELVIEWER
        ' 
        MetroSetDivider_BUILD_MODELVIEWER.Anchor = AnchorStyles.None
        MetroSetDivider_BUILD_MODELVIEWER.IsDerivedStyle = True
        MetroSetDivider_BUILD_MODELVIEWER.Location = New Point(12, 473)
        MetroSetDivider_BUILD_MODELVIEWER.Margin = New Padding(0)
        MetroSetDivider_BUILD_MODELVIEWER.Name = "MetroSetDivider_BUILD_MODELVIEWER"
        MetroSetDivider_BUILD_MODELVIEWER.Orientation = MetroSet_UI.Enums.DividerStyle.Horizontal
        MetroSetDivider_BUILD_MODELVIEWER.Size = New Size(126, 4)
        MetroSetDivider_BUILD_MODELVIEWER.Style = MetroSet_UI.Enums.Style.Light
        MetroSetDivider_BUILD_MODELVIEWER.StyleManager = Nothing
        MetroSetDivider_BUILD_MODELVIEWER.TabIndex = 9932
        MetroSetDivider_BUILD_MODELVIEWER.TabStop = False
        MetroSetDivider_BUILD_MODELVIEWER.ThemeAuthor = "Narwin"
        MetroSetDivider_BUILD_MODELVIEWER.ThemeName = "MetroLight"
        MetroSetDivider_BUILD_MODELVIEWER.Thickness = 1
        ' 
        ' Label_STATUS
        ' 
        Label_STATUS.AutoSize = True
        Label_STATUS.BackColor = Color.Transparent
        Label_STATUS.Font = New Font("Segoe UI Semibold", 7.25F, FontStyle.Bold)
        Label_STATUS.ImeMode = ImeMode.NoControl
        Label_STATUS.Location = New Point(6, 64)
        Label_STATUS.Name = "Label_STATUS"
        Label_STATUS.Size = New Size(64, 12)
        Label_STATUS.TabIndex = 9933
        Label_STATUS.Text = "STATUS: IDLE"
        ' 
        ' Form_Mini
        ' 
        AllowResize = False
        AutoScaleMode = AutoScaleMode.None
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        ClientSize = New Size(150, 890)
        ControlBox = False
        Controls.Add(Label_STATUS)
        Controls.Add(MetroSetDivider_BUILD_MODELVIEWER)
        Controls.Add(MetroSetDivider_BUILD_UPDATE)
        Controls.Add(MetroSetDivider_DEDICATED_SERVER)
        Controls.Add(PictureBox_TELDEVIK)
        Controls.Add(MetroSetDivider_BUILD_MANAGEMENT_001)
        Controls.Add(Button_HOME_LAUNCH)
        Controls.Add(Button_HOME_MINI)
        Controls.Add(Button_HOME_LAUNCH_VR_ON)
        Controls.Add(Button_HOME_MINIMIZE)
        Controls.Add(Button_HOME_LAUNCH_VR_OFF)
        Controls.Add(Button_HOME_CLOSE)
        Controls.Add(CheckBox_MT_MODE_ENABLE)
        Controls.Add(Button_MINI_SLOT6)
        Controls.Add(Button_MINI_SLOT5)
        Controls.Add(Button_MINI_SLOT4)
        Controls.Add(Button_MINI_SLOT3)
        Controls.Add(Button_MINI_SLOT2)
        Controls.Add(Button_MINI_SLOT1)
        Controls.Add(Button_HOME_DEDSERV_GUI)
        Controls.Add(Button_HOME_MODELVIEWER)
        Controls.Add(Button_HOME_DEDSERV)
        Controls.Add(Button_HOME_CLEAN)
        Controls.Add(Button_HOME_UPDATE)
        Controls.Add(Button_HOME_REPAIR)
        Font = New Font("Segoe UI", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Name = "Form_Mini"
        Padding = New Padding(11, 74, 11, 13)
        ShowIcon = False
        ShowLeftRect = False
        ShowTitle = False
        SizeGripStyle = SizeGripStyle.Hide
        Text = "DCS Updater / Launcher Utility Mini"
        CType(PictureBox_TELDEVIK, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents Button_HOME_DEDSERV_GUI As Button
    Friend WithEvents CheckBox_MT_MODE_ENABLE As CheckBox
    Friend WithEvents Button_HOME_MODELVIEWER As Button
    Friend WithEvents Button_HOME_LAUNCH_VR_ON As Button
    Friend WithEvents Button_HOME_DEDSERV As Button
    Friend WithEvents Button_HOME_LAUNCH_VR_OFF As Button
    Friend WithEvents Button_HOME_CLEAN As Button
    Friend WithEvents Button_HOME_UPDATE As Button
    Friend WithEvents Button_HOME_REPAIR As Button
    Friend WithEvents Button_HOME_LAUNCH As Button
    Friend WithEvents Button_MINI_SLOT1 As Button
    Friend WithEvents Button_MINI_SLOT2 As Button
    Friend WithEvents Button_MINI_SLOT4 As Button
    Friend WithEvents Button_MINI_SLOT3 As Button
    Friend WithEvents Button_MINI_SLOT6 As Button
    Friend WithEvents Button_MINI_SLOT5 As Button
    Friend WithEvents Button_HOME_MINI As Button
    Friend WithEvents Button_HOME_MINIMIZE As Button
    Friend WithEvents Button_HOME_CLOSE As Button
    Friend WithEvents ToolTip_Mini As ToolTip
    Friend WithEvents MetroSetDivider_BUILD_MANAGEMENT_001 As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents PictureBox_TELDEVIK As PictureBox
    Friend WithEvents MetroSetDivider_DEDICATED_SERVER As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MetroSetDivider_BUILD_UPDATE As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents MetroSetDivider_BUILD_MODELVIEWER As MetroSet_UI.Controls.MetroSetDivider
    Friend WithEvents Label_STATUS As Label
End Class
