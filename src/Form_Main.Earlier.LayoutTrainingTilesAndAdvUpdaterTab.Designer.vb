Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart41()


        '
        'Button_TRAIN_F15C
        '
        Me.Button_TRAIN_F15C.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_F15C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_F15C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_F15C.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_F15C.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_F15C.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_F15C.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_F15C.Name = "Button_TRAIN_F15C"
        Me.Button_TRAIN_F15C.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_F15C.TabIndex = 1483
        Me.Button_TRAIN_F15C.TabStop = False
        Me.Button_TRAIN_F15C.Tag = "MODULE"
        Me.Button_TRAIN_F15C.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_F15C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_F15C, "Flaming Cliffs 3 Training F-15C Video Module")
        Me.Button_TRAIN_F15C.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_SU25A
        '
        Me.Panel_TRAIN_SU25A.Controls.Add(Me.Button_TRAIN_SU25A)
        Me.Panel_TRAIN_SU25A.Location = New System.Drawing.Point(807, 3)
        Me.Panel_TRAIN_SU25A.Name = "Panel_TRAIN_SU25A"
        Me.Panel_TRAIN_SU25A.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_SU25A.TabIndex = 1492
        Me.Panel_TRAIN_SU25A.Tag = "FC3, Eagle Dynamics"
        '
        'Button_TRAIN_SU25A
        '
        Me.Button_TRAIN_SU25A.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_SU_25A
        Me.Button_TRAIN_SU25A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_SU25A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_SU25A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_SU25A.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_SU25A.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_SU25A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_SU25A.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_SU25A.Name = "Button_TRAIN_SU25A"
        Me.Button_TRAIN_SU25A.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_SU25A.TabIndex = 1484
        Me.Button_TRAIN_SU25A.TabStop = False
        Me.Button_TRAIN_SU25A.Tag = "MODULE"
        Me.Button_TRAIN_SU25A.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_SU25A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_SU25A, "Flaming Cliffs 3 Training Su-25A Video Module")
        Me.Button_TRAIN_SU25A.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_SU25T
        '
        Me.Panel_TRAIN_SU25T.Controls.Add(Me.Button_TRAIN_SU25T)
        Me.Panel_TRAIN_SU25T.Location = New System.Drawing.Point(1008, 3)
        Me.Panel_TRAIN_SU25T.Name = "Panel_TRAIN_SU25T"
        Me.Panel_TRAIN_SU25T.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_SU25T.TabIndex = 1493
        Me.Panel_TRAIN_SU25T.Tag = "FC3, Eagle Dynamics"
        '
        'Button_TRAIN_SU25T
        '
        Me.Button_TRAIN_SU25T.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_SU_25T
        Me.Button_TRAIN_SU25T.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_SU25T.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_SU25T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_SU25T.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_SU25T.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_SU25T.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_SU25T.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_SU25T.Name = "Button_TRAIN_SU25T"
        Me.Button_TRAIN_SU25T.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_SU25T.TabIndex = 1485
        Me.Button_TRAIN_SU25T.TabStop = False
        Me.Button_TRAIN_SU25T.Tag = "MODULE"
        Me.Button_TRAIN_SU25T.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_SU25T.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_SU25T, "Flaming Cliffs 3 Training Su-25T Video Module")
        Me.Button_TRAIN_SU25T.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_KA50
        '
        Me.Panel_TRAIN_KA50.Controls.Add(Me.Button_TRAIN_KA50)
        Me.Panel_TRAIN_KA50.Location = New System.Drawing.Point(3, 295)
        Me.Panel_TRAIN_KA50.Name = "Panel_TRAIN_KA50"
        Me.Panel_TRAIN_KA50.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_KA50.TabIndex = 1494
        Me.Panel_TRAIN_KA50.Tag = "DCS, Eagle Dynamics"
        '
        'Button_TRAIN_KA50
        '
        Me.Button_TRAIN_KA50.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_KA_50
        Me.Button_TRAIN_KA50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_KA50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_KA50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_KA50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_KA50.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_KA50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_KA50.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_KA50.Name = "Button_TRAIN_KA50"
        Me.Button_TRAIN_KA50.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_KA50.TabIndex = 1486
        Me.Button_TRAIN_KA50.TabStop = False
        Me.Button_TRAIN_KA50.Tag = "MODULE"
        Me.Button_TRAIN_KA50.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_KA50.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_KA50, "Training Ka-50 Video Module")
        Me.Button_TRAIN_KA50.UseVisualStyleBackColor = True
        '
        'Panel_TRAIN_UH1H
        '
        Me.Panel_TRAIN_UH1H.Controls.Add(Me.Button_TRAIN_UH1H)
        Me.Panel_TRAIN_UH1H.Location = New System.Drawing.Point(204, 295)
        Me.Panel_TRAIN_UH1H.Name = "Panel_TRAIN_UH1H"
        Me.Panel_TRAIN_UH1H.Size = New System.Drawing.Size(195, 286)
        Me.Panel_TRAIN_UH1H.TabIndex = 1495
        Me.Panel_TRAIN_UH1H.Tag = "DCS, Eagle Dynamics"
        '
        'Button_TRAIN_UH1H
        '
        Me.Button_TRAIN_UH1H.BackgroundImage = My.Resources.Resources.MODULE_TRAIN_UH_1H
        Me.Button_TRAIN_UH1H.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_TRAIN_UH1H.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_TRAIN_UH1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_TRAIN_UH1H.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TRAIN_UH1H.ForeColor = System.Drawing.Color.Black
        Me.Button_TRAIN_UH1H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_TRAIN_UH1H.Location = New System.Drawing.Point(4, 4)
        Me.Button_TRAIN_UH1H.Name = "Button_TRAIN_UH1H"
        Me.Button_TRAIN_UH1H.Size = New System.Drawing.Size(190, 282)
        Me.Button_TRAIN_UH1H.TabIndex = 1487
        Me.Button_TRAIN_UH1H.TabStop = False
        Me.Button_TRAIN_UH1H.Tag = "MODULE"
        Me.Button_TRAIN_UH1H.Text = "- STATUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- DEVELOPER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_TRAIN_UH1H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_TRAIN_UH1H, "Training UH-1H Video Module")
        Me.Button_TRAIN_UH1H.UseVisualStyleBackColor = True
        '
        'TAB_CONTROL_MAIN_ADV_UPDATER
        '
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.BaseColor = System.Drawing.Color.White
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_ED_BETA_CHANGELOGS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_RECOMPILE_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_RECOMPILE_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT6_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT5_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT4_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT3_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT2_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_SLOT1_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_ED_INSTALLERS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_LAUNCH_MODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATE_ALL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.DateTimePicker_SCHEDULED_UPDATE_ALL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_SCHED_UPDATE_ALL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_DXDIAG_GEN)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_ED_STABLE_CHANGELOGS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATE_USER)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATE_ALPHA)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATE_BETA)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATE_REL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_APPLY_LOCAL_CHANGE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATER_SETTINGS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_MODULE_IDS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_LEGACY_BUILDS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_ACTIVE_BUILDS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_UPDATER_USE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_WARNING)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_REFERENCES)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_A10C_License)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_KA50_License)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_Train_LANG)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_NEWINSTBRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_MAN_03)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_MAN_INIT)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_TRAIN_LICENSE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_KA50_LICENSE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_A10C_LICENSE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_LICENSES)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_OPTIONS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_LOCALIZATIONS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_CHANGETO_LOCALE_NAME)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_LOCALIZATION_NAME)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_CHANGETO_LOCALE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_LOCALIZATION_VAL)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_CHANGETO)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_CURRENT_BUILD_LOC)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_LOCALE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_LOCALSOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_UPDATER_LAUNCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetSwitch_UPDATER_SILENT)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetComboBox_BRANCH)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_USER_SPEC)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_BRANCHES)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_SILENTMODE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_EXTRA_SETTINGS)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_LAUNCHAFTERUPDATE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_SELECT_LOCAL_SOURCE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_USER_SPEC_DESC)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_MANUAL_INITIALIZE)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.Button_MANUALLY_INIT_MERGED)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Controls.Add(Me.MetroSetLabel_ADV_UPD_USER_SPEC_NOTE_B)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Font = Nothing
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ImageIndex = 0
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ImageKey = Nothing
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.IsDerivedStyle = True
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Location = New System.Drawing.Point(4, 42)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Name = "TAB_CONTROL_MAIN_ADV_UPDATER"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Size = New System.Drawing.Size(1236, 666)
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Style = MetroSet_UI.Enums.Style.Light
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.StyleManager = Me.StyleManager1
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.TabIndex = 2
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.Text = "Advanced Updater Options"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ThemeAuthor = "Narwin"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN_ADV_UPDATER.ToolTipText = Nothing
        '
        'Button_ED_BETA_CHANGELOGS
        '
        Me.Button_ED_BETA_CHANGELOGS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_BETA_CHANGELOGS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_BETA_CHANGELOGS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_BETA_CHANGELOGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_BETA_CHANGELOGS.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_BETA_CHANGELOGS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_BETA_CHANGELOGS.Location = New System.Drawing.Point(971, 137)
        Me.Button_ED_BETA_CHANGELOGS.Name = "Button_ED_BETA_CHANGELOGS"
        Me.Button_ED_BETA_CHANGELOGS.Size = New System.Drawing.Size(256, 40)
        Me.Button_ED_BETA_CHANGELOGS.TabIndex = 9914
        Me.Button_ED_BETA_CHANGELOGS.Text = "Open Beta Branch Change Logs"
        Me.Button_ED_BETA_CHANGELOGS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ED_BETA_CHANGELOGS, "ED Website - Change Logs for Each Update")
        Me.Button_ED_BETA_CHANGELOGS.UseVisualStyleBackColor = True
        '
        'PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH
        '
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Controls.Add(Me.TextBox_NEW_INSTALL_BRANCH)
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Location = New System.Drawing.Point(680, 407)
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Name = "PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH"
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Size = New System.Drawing.Size(190, 22)
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.TabIndex = 9913
        Me.PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = False
        '
        'TextBox_NEW_INSTALL_BRANCH
        '
        Me.TextBox_NEW_INSTALL_BRANCH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_NEW_INSTALL_BRANCH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_NEW_INSTALL_BRANCH.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_NEW_INSTALL_BRANCH.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_NEW_INSTALL_BRANCH.Multiline = True
        Me.TextBox_NEW_INSTALL_BRANCH.Name = "TextBox_NEW_INSTALL_BRANCH"
        Me.TextBox_NEW_INSTALL_BRANCH.Size = New System.Drawing.Size(188, 20)
        Me.TextBox_NEW_INSTALL_BRANCH.TabIndex = 4517
        Me.ToolTip1.SetToolTip(Me.TextBox_NEW_INSTALL_BRANCH, "Enter Branch Name")
        '
        'PANELTEXTBOX_USRSPEC_CUSTOMVERSION
        '
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Controls.Add(Me.TextBox_VERSION)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Location = New System.Drawing.Point(181, 410)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Name = "PANELTEXTBOX_USRSPEC_CUSTOMVERSION"
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.Size = New System.Drawing.Size(142, 22)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMVERSION.TabIndex = 9911
        '
        'TextBox_VERSION
        '
        Me.TextBox_VERSION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_VERSION.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_VERSION.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_VERSION.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_VERSION.Multiline = True
        Me.TextBox_VERSION.Name = "TextBox_VERSION"
        Me.TextBox_VERSION.Size = New System.Drawing.Size(140, 20)
        Me.TextBox_VERSION.TabIndex = 4506
        '
        'PANELTEXTBOX_USRSPEC_CUSTOMBRANCH
        '
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.Controls.Add(Me.TextBox_BRANCH)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.Location = New System.Drawing.Point(181, 383)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.Name = "PANELTEXTBOX_USRSPEC_CUSTOMBRANCH"
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.Padding = New System.Windows.Forms.Padding(1)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.Size = New System.Drawing.Size(142, 22)
        Me.PANELTEXTBOX_USRSPEC_CUSTOMBRANCH.TabIndex = 9910
        '
        'TextBox_BRANCH
        '
        Me.TextBox_BRANCH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_BRANCH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox_BRANCH.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BRANCH.Location = New System.Drawing.Point(1, 1)
        Me.TextBox_BRANCH.Multiline = True
        Me.TextBox_BRANCH.Name = "TextBox_BRANCH"
        Me.TextBox_BRANCH.Size = New System.Drawing.Size(140, 20)
        Me.TextBox_BRANCH.TabIndex = 4505
        Me.ToolTip1.SetToolTip(Me.TextBox_BRANCH, "Enter Branch Name")
        '
        'MetroSetSwitch_RECOMPILE_SHADERS
        '
        Me.MetroSetSwitch_RECOMPILE_SHADERS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_RECOMPILE_SHADERS.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_RECOMPILE_SHADERS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_RECOMPILE_SHADERS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.IsDerivedStyle = True
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Location = New System.Drawing.Point(811, 100)
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Name = "MetroSetSwitch_RECOMPILE_SHADERS"
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_RECOMPILE_SHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_RECOMPILE_SHADERS.Switched = False
        Me.MetroSetSwitch_RECOMPILE_SHADERS.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_RECOMPILE_SHADERS.TabIndex = 4539
        Me.MetroSetSwitch_RECOMPILE_SHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_RECOMPILE_SHADERS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_RECOMPILE_SHADERS, "Launches Repair to re-compile and re-download the Shaders that were purged. (Does" &
        " not Function in Scheduled or Forced Update All""")
        Me.MetroSetSwitch_RECOMPILE_SHADERS.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_RECOMPILE_SHADERS
        '
        Me.MetroSetLabel_RECOMPILE_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_RECOMPILE_SHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_RECOMPILE_SHADERS.Location = New System.Drawing.Point(444, 102)
        Me.MetroSetLabel_RECOMPILE_SHADERS.Name = "MetroSetLabel_RECOMPILE_SHADERS"
        Me.MetroSetLabel_RECOMPILE_SHADERS.Size = New System.Drawing.Size(329, 19)
        Me.MetroSetLabel_RECOMPILE_SHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_RECOMPILE_SHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_RECOMPILE_SHADERS.TabIndex = 4538
        Me.MetroSetLabel_RECOMPILE_SHADERS.Text = "Launch Repair After Shader Purge to Re-Compile"
        Me.MetroSetLabel_RECOMPILE_SHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_RECOMPILE_SHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_RECOMPILE_SHADERS.ThemeName = "MetroLight"
        '
        'Button_SLOT6_LOCALSOURCE
        '
        Me.Button_SLOT6_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT6_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT6_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT6_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT6_LOCALSOURCE.Location = New System.Drawing.Point(439, 327)
        Me.Button_SLOT6_LOCALSOURCE.Name = "Button_SLOT6_LOCALSOURCE"
        Me.Button_SLOT6_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT6_LOCALSOURCE.TabIndex = 4537
        Me.Button_SLOT6_LOCALSOURCE.Text = "Slot #6 Local Source: Not Configured"
        Me.Button_SLOT6_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT6_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT6_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT6_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'Button_SLOT5_LOCALSOURCE
        '
        Me.Button_SLOT5_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT5_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT5_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT5_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT5_LOCALSOURCE.Location = New System.Drawing.Point(439, 298)
        Me.Button_SLOT5_LOCALSOURCE.Name = "Button_SLOT5_LOCALSOURCE"
        Me.Button_SLOT5_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT5_LOCALSOURCE.TabIndex = 4536
        Me.Button_SLOT5_LOCALSOURCE.Text = "Slot #5 Local Source: Not Configured"
        Me.Button_SLOT5_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT5_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT5_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT5_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'Button_SLOT4_LOCALSOURCE
        '
        Me.Button_SLOT4_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT4_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT4_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT4_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT4_LOCALSOURCE.Location = New System.Drawing.Point(439, 269)
        Me.Button_SLOT4_LOCALSOURCE.Name = "Button_SLOT4_LOCALSOURCE"
        Me.Button_SLOT4_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT4_LOCALSOURCE.TabIndex = 4535
        Me.Button_SLOT4_LOCALSOURCE.Text = "Slot #4 Local Source: Not Configured"
        Me.Button_SLOT4_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT4_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT4_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT4_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'Button_SLOT3_LOCALSOURCE
        '
        Me.Button_SLOT3_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT3_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT3_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT3_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT3_LOCALSOURCE.Location = New System.Drawing.Point(439, 240)
        Me.Button_SLOT3_LOCALSOURCE.Name = "Button_SLOT3_LOCALSOURCE"
        Me.Button_SLOT3_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT3_LOCALSOURCE.TabIndex = 4534
        Me.Button_SLOT3_LOCALSOURCE.Text = "Slot #3 Local Source: Not Configured"
        Me.Button_SLOT3_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT3_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT3_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT3_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'Button_SLOT2_LOCALSOURCE
        '
        Me.Button_SLOT2_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT2_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT2_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT2_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT2_LOCALSOURCE.Location = New System.Drawing.Point(439, 211)
        Me.Button_SLOT2_LOCALSOURCE.Name = "Button_SLOT2_LOCALSOURCE"
        Me.Button_SLOT2_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT2_LOCALSOURCE.TabIndex = 4533
        Me.Button_SLOT2_LOCALSOURCE.Text = "Slot #2 Local Source: Not Configured"
        Me.Button_SLOT2_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT2_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT2_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT2_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'Button_SLOT1_LOCALSOURCE
        '
        Me.Button_SLOT1_LOCALSOURCE.BackColor = System.Drawing.Color.White
        Me.Button_SLOT1_LOCALSOURCE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SLOT1_LOCALSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SLOT1_LOCALSOURCE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SLOT1_LOCALSOURCE.Location = New System.Drawing.Point(439, 182)
        Me.Button_SLOT1_LOCALSOURCE.Name = "Button_SLOT1_LOCALSOURCE"
        Me.Button_SLOT1_LOCALSOURCE.Size = New System.Drawing.Size(430, 24)
        Me.Button_SLOT1_LOCALSOURCE.TabIndex = 4532
        Me.Button_SLOT1_LOCALSOURCE.Text = "Slot #1 Local Source: Not Configured"
        Me.Button_SLOT1_LOCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SLOT1_LOCALSOURCE, "Click to Select a Local Source to check before downloading updates from ED's Serv" &
        "ers")
        Me.Button_SLOT1_LOCALSOURCE.UseCompatibleTextRendering = True
        Me.Button_SLOT1_LOCALSOURCE.UseVisualStyleBackColor = False
        '
        'MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE
        '
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.IsDerivedStyle = True
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Location = New System.Drawing.Point(811, 73)
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Name = "MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE"
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = False
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.TabIndex = 4531
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE, "Purges the Shader Cache of the Sim Folder, Terrain Folders, and the User Profile " &
        "Folders.")
        Me.MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS
        '
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Location = New System.Drawing.Point(444, 75)
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Name = "MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS"
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Size = New System.Drawing.Size(360, 19)
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.TabIndex = 4530
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.Text = "Purge Shader Cache (Sim and User Profile) after Update"
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS.ThemeName = "MetroLight"
        '
        'Button_ED_INSTALLERS
        '
        Me.Button_ED_INSTALLERS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_INSTALLERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_INSTALLERS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_INSTALLERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_INSTALLERS.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_INSTALLERS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_INSTALLERS.Location = New System.Drawing.Point(971, 317)
        Me.Button_ED_INSTALLERS.Name = "Button_ED_INSTALLERS"
        Me.Button_ED_INSTALLERS.Size = New System.Drawing.Size(256, 40)
        Me.Button_ED_INSTALLERS.TabIndex = 4527
        Me.Button_ED_INSTALLERS.Text = "Sim Installer and Updater Download"
        Me.Button_ED_INSTALLERS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ED_INSTALLERS, "ED Updates Site - Sim Installers and Updater Files")
        Me.Button_ED_INSTALLERS.UseVisualStyleBackColor = True
        '
        'MetroSetComboBox_LAUNCH_MODE
        '
        Me.MetroSetComboBox_LAUNCH_MODE.AllowDrop = True
        Me.MetroSetComboBox_LAUNCH_MODE.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_LAUNCH_MODE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.CausesValidation = False
        Me.MetroSetComboBox_LAUNCH_MODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_LAUNCH_MODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_LAUNCH_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_LAUNCH_MODE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_LAUNCH_MODE.FormattingEnabled = True
        Me.MetroSetComboBox_LAUNCH_MODE.IsDerivedStyle = True
        Me.MetroSetComboBox_LAUNCH_MODE.ItemHeight = 16
        Me.MetroSetComboBox_LAUNCH_MODE.Items.AddRange(New Object() {"Launch DCS with Default Settings", "Launch DCS with VR Enabled", "Launch DCS with VR Disabled"})
        Me.MetroSetComboBox_LAUNCH_MODE.Location = New System.Drawing.Point(604, 127)
        Me.MetroSetComboBox_LAUNCH_MODE.Name = "MetroSetComboBox_LAUNCH_MODE"
        Me.MetroSetComboBox_LAUNCH_MODE.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_LAUNCH_MODE.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_LAUNCH_MODE.Size = New System.Drawing.Size(202, 22)
        Me.MetroSetComboBox_LAUNCH_MODE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_LAUNCH_MODE.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_LAUNCH_MODE.TabIndex = 4511
        Me.MetroSetComboBox_LAUNCH_MODE.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_LAUNCH_MODE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_LAUNCH_MODE, "Launch Sim After Update Setting")
        '
        'Button_UPDATE_ALL
        '
        Me.Button_UPDATE_ALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UPDATE_ALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UPDATE_ALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UPDATE_ALL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_UPDATE_ALL.ForeColor = System.Drawing.Color.Black
        Me.Button_UPDATE_ALL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UPDATE_ALL.Location = New System.Drawing.Point(647, 604)
        Me.Button_UPDATE_ALL.Name = "Button_UPDATE_ALL"
        Me.Button_UPDATE_ALL.Size = New System.Drawing.Size(157, 22)
        Me.Button_UPDATE_ALL.TabIndex = 4521
        Me.Button_UPDATE_ALL.Text = "Update All Now"
        Me.Button_UPDATE_ALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_UPDATE_ALL, "Update All Builds Now (Requires Windows U.A.C to be off)")
        Me.Button_UPDATE_ALL.UseCompatibleTextRendering = True
        Me.Button_UPDATE_ALL.UseVisualStyleBackColor = True
        '
        'DateTimePicker_SCHEDULED_UPDATE_ALL
        '
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.CalendarFont = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.CalendarForeColor = System.Drawing.SystemColors.ControlLight
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.CustomFormat = "hh:mm:ss"
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.Location = New System.Drawing.Point(508, 604)
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.Name = "DateTimePicker_SCHEDULED_UPDATE_ALL"
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.ShowUpDown = True
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.Size = New System.Drawing.Size(130, 22)
        Me.DateTimePicker_SCHEDULED_UPDATE_ALL.TabIndex = 4520
        '
        'MetroSetSwitch_SCHEDULED_UPDATE_ALL
        '
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.BackgroundColor = System.Drawing.Color.Empty
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.CheckColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.CheckState = MetroSet_UI.Enums.CheckState.Unchecked
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.DisabledCheckColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.DisabledUnCheckColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.IsDerivedStyle = True
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Location = New System.Drawing.Point(444, 604)
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Name = "MetroSetSwitch_SCHEDULED_UPDATE_ALL"
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Size = New System.Drawing.Size(58, 22)
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.StyleManager = Me.StyleManager1
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.Switched = False
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.TabIndex = 4519
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.ThemeAuthor = "Narwin"
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL, "Enables App to Update all builds at a set specific time (requires UAC to be Off).")
        Me.MetroSetSwitch_SCHEDULED_UPDATE_ALL.UnCheckColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'MetroSetLabel_SCHED_UPDATE_ALL
        '
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_SCHED_UPDATE_ALL.IsDerivedStyle = True
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Location = New System.Drawing.Point(426, 582)
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Name = "MetroSetLabel_SCHED_UPDATE_ALL"
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Size = New System.Drawing.Size(406, 19)
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SCHED_UPDATE_ALL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SCHED_UPDATE_ALL.TabIndex = 1243
        Me.MetroSetLabel_SCHED_UPDATE_ALL.Text = "Update All Builds at Set System Time (Requires UAC to be Off):"
        Me.MetroSetLabel_SCHED_UPDATE_ALL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SCHED_UPDATE_ALL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SCHED_UPDATE_ALL.ThemeName = "MetroLight"
        '
        'Button_DXDIAG_GEN
        '
        Me.Button_DXDIAG_GEN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_DXDIAG_GEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_DXDIAG_GEN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DXDIAG_GEN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_DXDIAG_GEN.ForeColor = System.Drawing.Color.Black
        Me.Button_DXDIAG_GEN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_DXDIAG_GEN.Location = New System.Drawing.Point(971, 362)
        Me.Button_DXDIAG_GEN.Name = "Button_DXDIAG_GEN"
        Me.Button_DXDIAG_GEN.Size = New System.Drawing.Size(256, 40)
        Me.Button_DXDIAG_GEN.TabIndex = 4528
        Me.Button_DXDIAG_GEN.Text = "Generate and Open System DxDiag"
        Me.Button_DXDIAG_GEN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_DXDIAG_GEN, "Generates and Opens a DXDiag Hardware Readout")
        Me.Button_DXDIAG_GEN.UseVisualStyleBackColor = True
        '
        'Button_ED_STABLE_CHANGELOGS
        '
        Me.Button_ED_STABLE_CHANGELOGS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ED_STABLE_CHANGELOGS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_ED_STABLE_CHANGELOGS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ED_STABLE_CHANGELOGS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_ED_STABLE_CHANGELOGS.ForeColor = System.Drawing.Color.Black
        Me.Button_ED_STABLE_CHANGELOGS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_ED_STABLE_CHANGELOGS.Location = New System.Drawing.Point(971, 92)
        Me.Button_ED_STABLE_CHANGELOGS.Name = "Button_ED_STABLE_CHANGELOGS"
        Me.Button_ED_STABLE_CHANGELOGS.Size = New System.Drawing.Size(256, 40)
        Me.Button_ED_STABLE_CHANGELOGS.TabIndex = 4523
        Me.Button_ED_STABLE_CHANGELOGS.Text = "Stable Branch Change Logs"
        Me.Button_ED_STABLE_CHANGELOGS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_ED_STABLE_CHANGELOGS, "ED Website - Change Logs for Each Update")
        Me.Button_ED_STABLE_CHANGELOGS.UseVisualStyleBackColor = True
        '
        'Button_UPDATE_USER
        '
        Me.Button_UPDATE_USER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UPDATE_USER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UPDATE_USER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UPDATE_USER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_UPDATE_USER.ForeColor = System.Drawing.Color.Black
        Me.Button_UPDATE_USER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UPDATE_USER.Location = New System.Drawing.Point(32, 293)
        Me.Button_UPDATE_USER.Name = "Button_UPDATE_USER"
        Me.Button_UPDATE_USER.Size = New System.Drawing.Size(250, 55)
        Me.Button_UPDATE_USER.TabIndex = 4503
        Me.Button_UPDATE_USER.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TO THE USER SPECIFIED BUILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( X.X.X.XXXXX )"
        Me.Button_UPDATE_USER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UPDATE_USER, "Update to a User Specified Branch/Build")
        Me.Button_UPDATE_USER.UseVisualStyleBackColor = True
        '
        'Button_UPDATE_ALPHA
        '
        Me.Button_UPDATE_ALPHA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UPDATE_ALPHA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UPDATE_ALPHA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UPDATE_ALPHA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_UPDATE_ALPHA.ForeColor = System.Drawing.Color.Black
        Me.Button_UPDATE_ALPHA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UPDATE_ALPHA.Location = New System.Drawing.Point(32, 166)
        Me.Button_UPDATE_ALPHA.Name = "Button_UPDATE_ALPHA"
        Me.Button_UPDATE_ALPHA.Size = New System.Drawing.Size(250, 55)
        Me.Button_UPDATE_ALPHA.TabIndex = 4502
        Me.Button_UPDATE_ALPHA.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TO THE LATEST OPEN ALPHA BUILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( X.X.X.XXXXX )"
        Me.Button_UPDATE_ALPHA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UPDATE_ALPHA, "Update to the Latest Open Alpha Branch Build")
        Me.Button_UPDATE_ALPHA.UseVisualStyleBackColor = True
        '
        'Button_UPDATE_BETA
        '
        Me.Button_UPDATE_BETA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UPDATE_BETA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UPDATE_BETA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UPDATE_BETA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_UPDATE_BETA.ForeColor = System.Drawing.Color.Black
        Me.Button_UPDATE_BETA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UPDATE_BETA.Location = New System.Drawing.Point(32, 106)
        Me.Button_UPDATE_BETA.Name = "Button_UPDATE_BETA"
        Me.Button_UPDATE_BETA.Size = New System.Drawing.Size(250, 55)
        Me.Button_UPDATE_BETA.TabIndex = 4501
        Me.Button_UPDATE_BETA.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TO THE LATEST OPEN BETA BUILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( X.X.X.XXXXX )"
        Me.Button_UPDATE_BETA.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UPDATE_BETA, "Update to the Latest Open Beta Branch Build")
        Me.Button_UPDATE_BETA.UseVisualStyleBackColor = True
        '
        'Button_UPDATE_REL
        '
        Me.Button_UPDATE_REL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UPDATE_REL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_UPDATE_REL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_UPDATE_REL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_UPDATE_REL.ForeColor = System.Drawing.Color.Black
        Me.Button_UPDATE_REL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_UPDATE_REL.Location = New System.Drawing.Point(32, 46)
        Me.Button_UPDATE_REL.Name = "Button_UPDATE_REL"
        Me.Button_UPDATE_REL.Size = New System.Drawing.Size(250, 55)
        Me.Button_UPDATE_REL.TabIndex = 4500
        Me.Button_UPDATE_REL.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TO THE LATEST RELEASE BUILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( X.X.X.XXXXX )"
        Me.Button_UPDATE_REL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Button_UPDATE_REL, "Update To the Latest Release Branch Build")
        Me.Button_UPDATE_REL.UseVisualStyleBackColor = True
        '
        'Button_APPLY_LOCAL_CHANGE
        '
        Me.Button_APPLY_LOCAL_CHANGE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_APPLY_LOCAL_CHANGE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_APPLY_LOCAL_CHANGE.Enabled = False
        Me.Button_APPLY_LOCAL_CHANGE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_APPLY_LOCAL_CHANGE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_APPLY_LOCAL_CHANGE.ForeColor = System.Drawing.Color.Black
        Me.Button_APPLY_LOCAL_CHANGE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_APPLY_LOCAL_CHANGE.Location = New System.Drawing.Point(190, 626)
        Me.Button_APPLY_LOCAL_CHANGE.Name = "Button_APPLY_LOCAL_CHANGE"
        Me.Button_APPLY_LOCAL_CHANGE.Size = New System.Drawing.Size(70, 22)
        Me.Button_APPLY_LOCAL_CHANGE.TabIndex = 4508
        Me.Button_APPLY_LOCAL_CHANGE.Text = "Apply"
        Me.ToolTip1.SetToolTip(Me.Button_APPLY_LOCAL_CHANGE, "Apply Localization Change")
        Me.Button_APPLY_LOCAL_CHANGE.UseCompatibleTextRendering = True
        Me.Button_APPLY_LOCAL_CHANGE.UseVisualStyleBackColor = True
    End Sub

End Class
