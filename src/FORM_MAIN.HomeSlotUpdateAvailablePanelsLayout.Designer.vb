Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT06
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.Location = New System.Drawing.Point(352, 521)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT06"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.TabIndex = 1595
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT06
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT06"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT06.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT05
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.Location = New System.Drawing.Point(352, 419)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT05"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.TabIndex = 1594
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT05
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT05"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT05.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT04
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.Location = New System.Drawing.Point(352, 317)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT04"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.TabIndex = 1593
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT04
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT04"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT03
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.Location = New System.Drawing.Point(352, 215)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT03"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.TabIndex = 1592
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT03
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT03"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT02
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.Location = New System.Drawing.Point(352, 113)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT02"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.TabIndex = 1591
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT02
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT02"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_BUILD_HIGHLIGHT_LEFT_CLIENT
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.BackColor = System.Drawing.Color.Transparent
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Location = New System.Drawing.Point(4, 4)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Name = "HOME_BUILD_HIGHLIGHT_LEFT_CLIENT"
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Size = New System.Drawing.Size(13, 100)
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.TabIndex = 1561
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Text = "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌"
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Visible = False
        'HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.BackColor = System.Drawing.Color.Transparent
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Location = New System.Drawing.Point(485, 4)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Name = "HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Size = New System.Drawing.Size(13, 100)
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.TabIndex = 1562
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Text = "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "▌"
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Visible = False
        'HOME_SLOT2_BUTTON
        Me.HOME_SLOT2_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT2_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT2_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT2_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT2_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT2_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT2_BUTTON.Location = New System.Drawing.Point(18, 108)
        Me.HOME_SLOT2_BUTTON.Name = "HOME_SLOT2_BUTTON"
        Me.HOME_SLOT2_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT2_BUTTON.TabIndex = 1051
        Me.HOME_SLOT2_BUTTON.Text = resources.GetString("HOME_SLOT2_BUTTON.Text")
        Me.HOME_SLOT2_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT2_BUTTON, "Select SIM Slot #2, Right Click to Configure")
        Me.HOME_SLOT2_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT3_BUTTON
        Me.HOME_SLOT3_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT3_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT3_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT3_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT3_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT3_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT3_BUTTON.Location = New System.Drawing.Point(18, 210)
        Me.HOME_SLOT3_BUTTON.Name = "HOME_SLOT3_BUTTON"
        Me.HOME_SLOT3_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT3_BUTTON.TabIndex = 1052
        Me.HOME_SLOT3_BUTTON.Text = resources.GetString("HOME_SLOT3_BUTTON.Text")
        Me.HOME_SLOT3_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT3_BUTTON, "Select SIM Slot #3, Right Click to Configure")
        Me.HOME_SLOT3_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT4_BUTTON
        Me.HOME_SLOT4_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT4_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT4_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT4_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT4_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT4_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT4_BUTTON.Location = New System.Drawing.Point(18, 312)
        Me.HOME_SLOT4_BUTTON.Name = "HOME_SLOT4_BUTTON"
        Me.HOME_SLOT4_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT4_BUTTON.TabIndex = 1053
        Me.HOME_SLOT4_BUTTON.Text = resources.GetString("HOME_SLOT4_BUTTON.Text")
        Me.HOME_SLOT4_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT4_BUTTON, "Select SIM Slot #4, Right Click to Configure")
        Me.HOME_SLOT4_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT5_BUTTON
        Me.HOME_SLOT5_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT5_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT5_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT5_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT5_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT5_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT5_BUTTON.Location = New System.Drawing.Point(18, 414)
        Me.HOME_SLOT5_BUTTON.Name = "HOME_SLOT5_BUTTON"
        Me.HOME_SLOT5_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT5_BUTTON.TabIndex = 1054
        Me.HOME_SLOT5_BUTTON.Text = resources.GetString("HOME_SLOT5_BUTTON.Text")
        Me.HOME_SLOT5_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT5_BUTTON, "Select SIM Slot #5, Right Click to Configure")
        Me.HOME_SLOT5_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT6_BUTTON
        Me.HOME_SLOT6_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT6_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT6_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT6_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT6_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT6_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT6_BUTTON.Location = New System.Drawing.Point(18, 516)
        Me.HOME_SLOT6_BUTTON.Name = "HOME_SLOT6_BUTTON"
        Me.HOME_SLOT6_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT6_BUTTON.TabIndex = 1055
        Me.HOME_SLOT6_BUTTON.Text = resources.GetString("HOME_SLOT6_BUTTON.Text")
        Me.HOME_SLOT6_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT6_BUTTON, "Select SIM Slot #6, Right Click to Configure")
        Me.HOME_SLOT6_BUTTON.UseVisualStyleBackColor = True
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT01
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.Location = New System.Drawing.Point(352, 11)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT01"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.TabIndex = 1590
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT01
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT01"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_SLOT1_BUTTON
        Me.HOME_SLOT1_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT1_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT1_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT1_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.HOME_SLOT1_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT1_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT1_BUTTON.Location = New System.Drawing.Point(18, 6)
        Me.HOME_SLOT1_BUTTON.Name = "HOME_SLOT1_BUTTON"
        Me.HOME_SLOT1_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT1_BUTTON.TabIndex = 1050
        Me.HOME_SLOT1_BUTTON.Text = resources.GetString("HOME_SLOT1_BUTTON.Text")
        Me.HOME_SLOT1_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT1_BUTTON, "Select SIM Slot #1, Right Click to Configure")
        Me.HOME_SLOT1_BUTTON.UseVisualStyleBackColor = True
        'TAB_CONTROL_BUILDS_SERVER
        Me.TAB_CONTROL_BUILDS_SERVER.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT12_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT11_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT10_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT9_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT8_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_BUILD_HIGHLIGHT_LEFT_SERVER)
        Me.TAB_CONTROL_BUILDS_SERVER.Controls.Add(Me.HOME_SLOT7_BUTTON)
        Me.TAB_CONTROL_BUILDS_SERVER.Font = Nothing
        Me.TAB_CONTROL_BUILDS_SERVER.ImageIndex = 0
        Me.TAB_CONTROL_BUILDS_SERVER.ImageKey = Nothing
        Me.TAB_CONTROL_BUILDS_SERVER.IsDerivedStyle = True
        Me.TAB_CONTROL_BUILDS_SERVER.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_BUILDS_SERVER.Name = "TAB_CONTROL_BUILDS_SERVER"
        Me.TAB_CONTROL_BUILDS_SERVER.Size = New System.Drawing.Size(502, 619)
        Me.TAB_CONTROL_BUILDS_SERVER.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_BUILDS_SERVER.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.TAB_CONTROL_BUILDS_SERVER.TabIndex = 1
        Me.TAB_CONTROL_BUILDS_SERVER.Text = "Server Builds"
        Me.TAB_CONTROL_BUILDS_SERVER.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_BUILDS_SERVER.ThemeName = "MetroLight"
        Me.TAB_CONTROL_BUILDS_SERVER.ToolTipText = Nothing
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.Location = New System.Drawing.Point(352, 537)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.TabIndex = 1600
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.Location = New System.Drawing.Point(352, 435)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.TabIndex = 1601
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.Location = New System.Drawing.Point(352, 333)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.TabIndex = 1600
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.Location = New System.Drawing.Point(352, 231)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.TabIndex = 1599
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.Location = New System.Drawing.Point(352, 27)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.TabIndex = 1598
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.Location = New System.Drawing.Point(352, 129)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.TabIndex = 1597
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.Text = "UPDATER UPDATE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08_UPDATER.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT12
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.Location = New System.Drawing.Point(352, 521)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT12"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.TabIndex = 1596
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT12
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT12"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT11
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.Location = New System.Drawing.Point(352, 419)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT11"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.TabIndex = 1595
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT11
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT11"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT10
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.Location = New System.Drawing.Point(352, 317)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT10"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.TabIndex = 1594
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT10
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT10"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT09
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.Location = New System.Drawing.Point(352, 215)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT09"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.TabIndex = 1593
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT09
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT09"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT09, "Click Here to Start Update")
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT08
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.Location = New System.Drawing.Point(352, 113)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT08"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.TabIndex = 1592
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT08
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT08"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT08.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_UPDATE_AVAILABLE_PANEL_SLOT07
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.Controls.Add(Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.Location = New System.Drawing.Point(352, 11)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.Name = "HOME_UPDATE_AVAILABLE_PANEL_SLOT07"
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.Padding = New System.Windows.Forms.Padding(1, 1, 0, 1)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.Size = New System.Drawing.Size(130, 15)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.TabIndex = 1591
        'HOME_UPDATE_AVAILABLE_LABEL_SLOT07
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Location = New System.Drawing.Point(1, 1)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Name = "HOME_UPDATE_AVAILABLE_LABEL_SLOT07"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Size = New System.Drawing.Size(129, 13)
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.TabIndex = 0
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Text = "SIM UPDATE AVAILABLE"
        Me.HOME_UPDATE_AVAILABLE_LABEL_SLOT07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'HOME_SLOT12_BUTTON
        Me.HOME_SLOT12_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT12_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT12_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT12_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT12_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT12_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT12_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT12_BUTTON.Location = New System.Drawing.Point(18, 516)
        Me.HOME_SLOT12_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT12_BUTTON.Name = "HOME_SLOT12_BUTTON"
        Me.HOME_SLOT12_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT12_BUTTON.TabIndex = 1061
        Me.HOME_SLOT12_BUTTON.Text = resources.GetString("HOME_SLOT12_BUTTON.Text")
        Me.HOME_SLOT12_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT12_BUTTON, "Select Server Slot #6, Right Click to Configure")
        Me.HOME_SLOT12_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT11_BUTTON
        Me.HOME_SLOT11_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT11_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT11_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT11_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT11_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT11_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT11_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT11_BUTTON.Location = New System.Drawing.Point(18, 414)
        Me.HOME_SLOT11_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT11_BUTTON.Name = "HOME_SLOT11_BUTTON"
        Me.HOME_SLOT11_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT11_BUTTON.TabIndex = 1060
        Me.HOME_SLOT11_BUTTON.Text = resources.GetString("HOME_SLOT11_BUTTON.Text")
        Me.HOME_SLOT11_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT11_BUTTON, "Select Server Slot #5, Right Click to Configure")
        Me.HOME_SLOT11_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT10_BUTTON
        Me.HOME_SLOT10_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT10_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT10_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT10_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT10_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT10_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT10_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT10_BUTTON.Location = New System.Drawing.Point(18, 312)
        Me.HOME_SLOT10_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT10_BUTTON.Name = "HOME_SLOT10_BUTTON"
        Me.HOME_SLOT10_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT10_BUTTON.TabIndex = 1059
        Me.HOME_SLOT10_BUTTON.Text = resources.GetString("HOME_SLOT10_BUTTON.Text")
        Me.HOME_SLOT10_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT10_BUTTON, "Select Server Slot #4, Right Click to Configure")
        Me.HOME_SLOT10_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT9_BUTTON
        Me.HOME_SLOT9_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT9_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT9_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT9_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT9_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT9_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT9_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT9_BUTTON.Location = New System.Drawing.Point(18, 210)
        Me.HOME_SLOT9_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT9_BUTTON.Name = "HOME_SLOT9_BUTTON"
        Me.HOME_SLOT9_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT9_BUTTON.TabIndex = 1058
        Me.HOME_SLOT9_BUTTON.Text = resources.GetString("HOME_SLOT9_BUTTON.Text")
        Me.HOME_SLOT9_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT9_BUTTON, "Select Server Slot #3, Right Click to Configure")
        Me.HOME_SLOT9_BUTTON.UseVisualStyleBackColor = True
        'HOME_SLOT8_BUTTON
        Me.HOME_SLOT8_BUTTON.BackgroundImage = My.Resources.Resources.SERV_BANNER
        Me.HOME_SLOT8_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HOME_SLOT8_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HOME_SLOT8_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HOME_SLOT8_BUTTON.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOME_SLOT8_BUTTON.ForeColor = System.Drawing.Color.Black
        Me.HOME_SLOT8_BUTTON.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.HOME_SLOT8_BUTTON.Location = New System.Drawing.Point(18, 108)
        Me.HOME_SLOT8_BUTTON.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.HOME_SLOT8_BUTTON.Name = "HOME_SLOT8_BUTTON"
        Me.HOME_SLOT8_BUTTON.Size = New System.Drawing.Size(465, 100)
        Me.HOME_SLOT8_BUTTON.TabIndex = 1057
        Me.HOME_SLOT8_BUTTON.Text = resources.GetString("HOME_SLOT8_BUTTON.Text")
        Me.HOME_SLOT8_BUTTON.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.TOOLTIPS_MAIN.SetToolTip(Me.HOME_SLOT8_BUTTON, "Select Server Slot #2, Right Click to Configure")
        Me.HOME_SLOT8_BUTTON.UseVisualStyleBackColor = True
        'HOME_BUILD_HIGHLIGHT_RIGHT_SERVER
        Me.HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
