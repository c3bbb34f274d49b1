Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart95()
        '
        'MODULE_FILTER_TYPE_BOMBER
        '
        MODULE_FILTER_TYPE_BOMBER.Size = New System.Drawing.Size(185, 24)
        MODULE_FILTER_TYPE_BOMBER.Text = "Bomber"
        '
        'MODULE_FILTER_TYPE_MULTI
        '
        MODULE_FILTER_TYPE_MULTI.Checked = True
        MODULE_FILTER_TYPE_MULTI.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_TYPE_MULTI.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_TYPE_MULTI.Name = "MODULE_FILTER_TYPE_MULTI"
        MODULE_FILTER_TYPE_MULTI.Size = New System.Drawing.Size(185, 24)
        MODULE_FILTER_TYPE_MULTI.Text = "Multirole"
        '
        'MODULE_FILTER_TYPE_SCOUT
        '
        MODULE_FILTER_TYPE_SCOUT.Checked = True
        MODULE_FILTER_TYPE_SCOUT.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_TYPE_SCOUT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_TYPE_SCOUT.Name = "MODULE_FILTER_TYPE_SCOUT"
        MODULE_FILTER_TYPE_SCOUT.Size = New System.Drawing.Size(185, 24)
        MODULE_FILTER_TYPE_SCOUT.Text = "Scout"
        '
        'MODULE_FILTER_TYPE_GUNSHIP
        '
        MODULE_FILTER_TYPE_GUNSHIP.Checked = True
        MODULE_FILTER_TYPE_GUNSHIP.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_TYPE_GUNSHIP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_TYPE_GUNSHIP.Name = "MODULE_FILTER_TYPE_GUNSHIP"
        MODULE_FILTER_TYPE_GUNSHIP.Size = New System.Drawing.Size(185, 24)
        MODULE_FILTER_TYPE_GUNSHIP.Text = "Utility / Gunship"
        '
        'MODULE_FILTER_TYPE_UTILITY
        '
        MODULE_FILTER_TYPE_UTILITY.Checked = True
        MODULE_FILTER_TYPE_UTILITY.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_TYPE_UTILITY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_TYPE_UTILITY.Name = "MODULE_FILTER_TYPE_UTILITY"
        MODULE_FILTER_TYPE_UTILITY.Size = New System.Drawing.Size(185, 24)
        MODULE_FILTER_TYPE_UTILITY.Text = "Utility / Transport"
        '
        'MODULE_FILTER_SEPARATOR_01
        '
        MODULE_FILTER_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_SEPARATOR_01.Name = "MODULE_FILTER_SEPARATOR_01"
        MODULE_FILTER_SEPARATOR_01.Size = New System.Drawing.Size(263, 6)
        '
        'MODULE_FILTER_ERA
        '
        MODULE_FILTER_ERA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MODULE_FILTER_ERA_HISTORIC, MODULE_FILTER_ERA_EARLYJET, MODULE_FILTER_ERA_MODERN})
        MODULE_FILTER_ERA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_ERA.Name = "MODULE_FILTER_ERA"
        MODULE_FILTER_ERA.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_ERA.Text = "By Module / Campaign Era"
        MODULE_FILTER_ERA.ToolTipText = "Filter Campaigns / Modules by Era"
        '
        'MODULE_FILTER_ERA_HISTORIC
        '
        MODULE_FILTER_ERA_HISTORIC.Checked = True
        MODULE_FILTER_ERA_HISTORIC.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_ERA_HISTORIC.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_ERA_HISTORIC.Name = "MODULE_FILTER_ERA_HISTORIC"
        MODULE_FILTER_ERA_HISTORIC.Size = New System.Drawing.Size(241, 24)
        MODULE_FILTER_ERA_HISTORIC.Text = "World War II (1939-1945)"
        '
        'MODULE_FILTER_ERA_EARLYJET
        '
        MODULE_FILTER_ERA_EARLYJET.Checked = True
        MODULE_FILTER_ERA_EARLYJET.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_ERA_EARLYJET.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_ERA_EARLYJET.Name = "MODULE_FILTER_ERA_EARLYJET"
        MODULE_FILTER_ERA_EARLYJET.Size = New System.Drawing.Size(241, 24)
        MODULE_FILTER_ERA_EARLYJET.Text = "Post War Era (1945-1979)"
        '
        'MODULE_FILTER_ERA_MODERN
        '
        MODULE_FILTER_ERA_MODERN.Checked = True
        MODULE_FILTER_ERA_MODERN.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_ERA_MODERN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_ERA_MODERN.Name = "MODULE_FILTER_ERA_MODERN"
        MODULE_FILTER_ERA_MODERN.Size = New System.Drawing.Size(241, 24)
        MODULE_FILTER_ERA_MODERN.Text = "Digital Age (1980-Present)"
        '
        'MODULE_FILTER_SEPARATOR_02
        '
        MODULE_FILTER_SEPARATOR_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_SEPARATOR_02.Name = "MODULE_FILTER_SEPARATOR_02"
        MODULE_FILTER_SEPARATOR_02.Size = New System.Drawing.Size(263, 6)
        '
        'CAMPAIGN_FILTER_DEVELOPER
        '
        CAMPAIGN_FILTER_DEVELOPER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MODULE_FILTER_CPNDEV_ED, MODULE_FILTER_CPNDEV_LAIVYNAS, MODULE_FILTER_CPNDEV_SEPARATOR_00, MODULE_FILTER_CPNDEV_373, MODULE_FILTER_CPNDEV_A600, MODULE_FILTER_CPNDEV_ARM, MODULE_FILTER_CPNDEV_B633, MODULE_FILTER_CPNDEV_BD, MODULE_FILTER_CPNDEV_BUNYAP, MODULE_FILTER_CPNDEV_BW, MODULE_FILTER_CPNDEV_CKS, MODULE_FILTER_CPNDEV_EAG86, MODULE_FILTER_CPNDEV_FIGHTSON, MODULE_FILTER_CPNDEV_FLYINGCYKING, MODULE_FILTER_CPNDEV_GP, MODULE_FILTER_CPNDEV_INV, MODULE_FILTER_CPNDEV_LG, MODULE_FILTER_CPNDEV_LLHMD, MODULE_FILTER_CPNDEV_MF, MODULE_FILTER_CPNDEV_R79, MODULE_FILTER_CPNDEV_REF, MODULE_FILTER_CPNDEV_SORELRO, MODULE_FILTER_CPNDEV_SAND, MODULE_FILTER_CPNDEV_SS, MODULE_FILTER_CPNDEV_SUNTS})
        CAMPAIGN_FILTER_DEVELOPER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        CAMPAIGN_FILTER_DEVELOPER.Name = "CAMPAIGN_FILTER_DEVELOPER"
        CAMPAIGN_FILTER_DEVELOPER.Size = New System.Drawing.Size(266, 24)
        CAMPAIGN_FILTER_DEVELOPER.Text = "By Campaign Developer"
        CAMPAIGN_FILTER_DEVELOPER.ToolTipText = "Filter Campaigns by Developer"
        '
        'MODULE_FILTER_CPNDEV_ED
        '
        MODULE_FILTER_CPNDEV_ED.Checked = True
        MODULE_FILTER_CPNDEV_ED.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_ED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_ED.Name = "MODULE_FILTER_CPNDEV_ED"
        MODULE_FILTER_CPNDEV_ED.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_ED.Text = "Eagle Dynamics"
        '
        'MODULE_FILTER_CPNDEV_LAIVYNAS
        '
        MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = True
        MODULE_FILTER_CPNDEV_LAIVYNAS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_LAIVYNAS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_LAIVYNAS.Name = "MODULE_FILTER_CPNDEV_LAIVYNAS"
        MODULE_FILTER_CPNDEV_LAIVYNAS.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_LAIVYNAS.Text = "Laivynas"
        '
        'MODULE_FILTER_CPNDEV_SEPARATOR_00
        '
        MODULE_FILTER_CPNDEV_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_SEPARATOR_00.Name = "MODULE_FILTER_CPNDEV_SEPARATOR_00"
        MODULE_FILTER_CPNDEV_SEPARATOR_00.Size = New System.Drawing.Size(218, 6)
        '
        'MODULE_FILTER_CPNDEV_373
        '
        MODULE_FILTER_CPNDEV_373.Checked = True
        MODULE_FILTER_CPNDEV_373.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_373.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_373.Name = "MODULE_FILTER_CPNDEV_373"
        MODULE_FILTER_CPNDEV_373.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_373.Text = "Wingman_Example"
        '
        'MODULE_FILTER_CPNDEV_A600
        '
        MODULE_FILTER_CPNDEV_A600.Checked = True
        MODULE_FILTER_CPNDEV_A600.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_A600.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_A600.Name = "MODULE_FILTER_CPNDEV_A600"
        MODULE_FILTER_CPNDEV_A600.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_A600.Text = "Apache 600"
        '
        'MODULE_FILTER_CPNDEV_ARM
        '
        MODULE_FILTER_CPNDEV_ARM.Checked = True
        MODULE_FILTER_CPNDEV_ARM.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_ARM.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_ARM.Name = "MODULE_FILTER_CPNDEV_ARM"
        MODULE_FILTER_CPNDEV_ARM.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_ARM.Text = "Jordan Sample"
        '
        'MODULE_FILTER_CPNDEV_B633
        '
        MODULE_FILTER_CPNDEV_B633.Checked = True
        MODULE_FILTER_CPNDEV_B633.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_B633.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_B633.Name = "MODULE_FILTER_CPNDEV_B633"
        MODULE_FILTER_CPNDEV_B633.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_B633.Text = "Badger 633"
        '
        'MODULE_FILTER_CPNDEV_BD
        '
        MODULE_FILTER_CPNDEV_BD.Checked = True
        MODULE_FILTER_CPNDEV_BD.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_BD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_BD.Name = "MODULE_FILTER_CPNDEV_BD"
        MODULE_FILTER_CPNDEV_BD.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_BD.Text = "Baltic Dragon"
        '
        'MODULE_FILTER_CPNDEV_BUNYAP
        '
        MODULE_FILTER_CPNDEV_BUNYAP.Checked = True
        MODULE_FILTER_CPNDEV_BUNYAP.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_BUNYAP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_BUNYAP.Name = "MODULE_FILTER_CPNDEV_BUNYAP"
        MODULE_FILTER_CPNDEV_BUNYAP.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_BUNYAP.Text = "Bunyap Sims"
        '
        'MODULE_FILTER_CPNDEV_BW
        '
        MODULE_FILTER_CPNDEV_BW.Checked = True
        MODULE_FILTER_CPNDEV_BW.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_BW.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_BW.Name = "MODULE_FILTER_CPNDEV_BW"
        MODULE_FILTER_CPNDEV_BW.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_BW.Text = "B.W. Campaigns"
        '
        'MODULE_FILTER_CPNDEV_CKS
        '
        MODULE_FILTER_CPNDEV_CKS.Checked = True
        MODULE_FILTER_CPNDEV_CKS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_CKS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_CKS.Name = "MODULE_FILTER_CPNDEV_CKS"
        MODULE_FILTER_CPNDEV_CKS.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_CKS.Text = "Combat King Sims"
        '
        'MODULE_FILTER_CPNDEV_EAG86
        '
        MODULE_FILTER_CPNDEV_EAG86.Checked = True
        MODULE_FILTER_CPNDEV_EAG86.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_EAG86.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_EAG86.Name = "MODULE_FILTER_CPNDEV_EAG86"
        MODULE_FILTER_CPNDEV_EAG86.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_EAG86.Text = "Eagle 86"
        '
        'MODULE_FILTER_CPNDEV_FIGHTSON
        '
        MODULE_FILTER_CPNDEV_FIGHTSON.Checked = True
        MODULE_FILTER_CPNDEV_FIGHTSON.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_FIGHTSON.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_FIGHTSON.Name = "MODULE_FILTER_CPNDEV_FIGHTSON"
        MODULE_FILTER_CPNDEV_FIGHTSON.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_FIGHTSON.Text = "Fight's On Simulations"
        '
        'MODULE_FILTER_CPNDEV_FLYINGCYKING
        '
        MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = True
        MODULE_FILTER_CPNDEV_FLYINGCYKING.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_FLYINGCYKING.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_FLYINGCYKING.Name = "MODULE_FILTER_CPNDEV_FLYINGCYKING"
        MODULE_FILTER_CPNDEV_FLYINGCYKING.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_FLYINGCYKING.Text = "Flying Cyking"
        '
        'MODULE_FILTER_CPNDEV_GP
        '
        MODULE_FILTER_CPNDEV_GP.Checked = True
        MODULE_FILTER_CPNDEV_GP.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_GP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_GP.Name = "MODULE_FILTER_CPNDEV_GP"
        MODULE_FILTER_CPNDEV_GP.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_GP.Text = "Ground Pounder Sims"
        '
        'MODULE_FILTER_CPNDEV_INV
        '
        MODULE_FILTER_CPNDEV_INV.Checked = True
        MODULE_FILTER_CPNDEV_INV.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_INV.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_INV.Name = "MODULE_FILTER_CPNDEV_INV"
        MODULE_FILTER_CPNDEV_INV.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_INV.Text = "Inverted"
        '
        'MODULE_FILTER_CPNDEV_LG
        '
        MODULE_FILTER_CPNDEV_LG.Checked = True
        MODULE_FILTER_CPNDEV_LG.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_LG.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_LG.Name = "MODULE_FILTER_CPNDEV_LG"
        MODULE_FILTER_CPNDEV_LG.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_LG.Text = "Looking Glass"
        '
        'MODULE_FILTER_CPNDEV_LLHMD
        '
        MODULE_FILTER_CPNDEV_LLHMD.Checked = True
        MODULE_FILTER_CPNDEV_LLHMD.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_LLHMD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_LLHMD.Name = "MODULE_FILTER_CPNDEV_LLHMD"
        MODULE_FILTER_CPNDEV_LLHMD.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_LLHMD.Text = "Low Level Heaven M.D."
        '
        'MODULE_FILTER_CPNDEV_MF
        '
        MODULE_FILTER_CPNDEV_MF.Checked = True
        MODULE_FILTER_CPNDEV_MF.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_MF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_MF.Name = "MODULE_FILTER_CPNDEV_MF"
        MODULE_FILTER_CPNDEV_MF.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_MF.Text = "Maple Flag"
        '
        'MODULE_FILTER_CPNDEV_R79
        '
        MODULE_FILTER_CPNDEV_R79.Checked = True
        MODULE_FILTER_CPNDEV_R79.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_R79.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_R79.Name = "MODULE_FILTER_CPNDEV_R79"
        MODULE_FILTER_CPNDEV_R79.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_R79.Text = "Ranger 79"
        '
        'MODULE_FILTER_CPNDEV_REF
        '
        MODULE_FILTER_CPNDEV_REF.Checked = True
        MODULE_FILTER_CPNDEV_REF.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_REF.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_REF.Name = "MODULE_FILTER_CPNDEV_REF"
        MODULE_FILTER_CPNDEV_REF.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_REF.Text = "Reflected Sims"
        '
        'MODULE_FILTER_CPNDEV_SORELRO
        '
        MODULE_FILTER_CPNDEV_SORELRO.Checked = True
        MODULE_FILTER_CPNDEV_SORELRO.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_SORELRO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_SORELRO.Name = "MODULE_FILTER_CPNDEV_SORELRO"
        MODULE_FILTER_CPNDEV_SORELRO.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_SORELRO.Text = "Sorelro"
        '
        'MODULE_FILTER_CPNDEV_SAND
        '
        MODULE_FILTER_CPNDEV_SAND.Checked = True
        MODULE_FILTER_CPNDEV_SAND.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_SAND.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_SAND.Name = "MODULE_FILTER_CPNDEV_SAND"
        MODULE_FILTER_CPNDEV_SAND.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_SAND.Text = "Sandman Sims"
        '
        'MODULE_FILTER_CPNDEV_SS
        '
        MODULE_FILTER_CPNDEV_SS.Checked = True
        MODULE_FILTER_CPNDEV_SS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_SS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_SS.Name = "MODULE_FILTER_CPNDEV_SS"
        MODULE_FILTER_CPNDEV_SS.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_SS.Text = "Stone Sky"
        '
        'MODULE_FILTER_CPNDEV_SUNTS
        '
        MODULE_FILTER_CPNDEV_SUNTS.Checked = True
        MODULE_FILTER_CPNDEV_SUNTS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNDEV_SUNTS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNDEV_SUNTS.Name = "MODULE_FILTER_CPNDEV_SUNTS"
        MODULE_FILTER_CPNDEV_SUNTS.Size = New System.Drawing.Size(221, 24)
        MODULE_FILTER_CPNDEV_SUNTS.Text = "SUNTS Simulations"
        '
        'CAMPAIGN_FILTER_THEATER
        '
        CAMPAIGN_FILTER_THEATER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MODULE_FILTER_CPNTRN_CAUCASUS, MODULE_FILTER_CPNTRN_NTTR, MODULE_FILTER_CPNTRN_PG, MODULE_FILTER_CPNTRN_SYRIA, MODULE_FILTER_CPNTRN_MARIANAS, MODULE_FILTER_CPNTRN_SA, MODULE_FILTER_CPNTRN_NORMANDY, MODULE_FILTER_CPNTRN_CHANNEL, MODULE_FILTER_CPNTRN_KOLA})
        CAMPAIGN_FILTER_THEATER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        CAMPAIGN_FILTER_THEATER.Name = "CAMPAIGN_FILTER_THEATER"
        CAMPAIGN_FILTER_THEATER.Size = New System.Drawing.Size(266, 24)
        CAMPAIGN_FILTER_THEATER.Text = "By Campaign Theater"
        CAMPAIGN_FILTER_THEATER.ToolTipText = "Filter Campaigns by Theater"
        '
        'MODULE_FILTER_CPNTRN_CAUCASUS
        '
        MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True
        MODULE_FILTER_CPNTRN_CAUCASUS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_CAUCASUS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_CAUCASUS.Name = "MODULE_FILTER_CPNTRN_CAUCASUS"
        MODULE_FILTER_CPNTRN_CAUCASUS.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_CAUCASUS.Text = "DCS: Caucasus"
        '
        'MODULE_FILTER_CPNTRN_NTTR
        '
        MODULE_FILTER_CPNTRN_NTTR.Checked = True
        MODULE_FILTER_CPNTRN_NTTR.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_NTTR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_NTTR.Name = "MODULE_FILTER_CPNTRN_NTTR"
        MODULE_FILTER_CPNTRN_NTTR.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_NTTR.Text = "DCS: Nevada / NTTR"
        '
        'MODULE_FILTER_CPNTRN_PG
        '
        MODULE_FILTER_CPNTRN_PG.Checked = True
        MODULE_FILTER_CPNTRN_PG.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_PG.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_PG.Name = "MODULE_FILTER_CPNTRN_PG"
        MODULE_FILTER_CPNTRN_PG.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_PG.Text = "DCS: Persian Gulf"
        '
        'MODULE_FILTER_CPNTRN_SYRIA
        '
        MODULE_FILTER_CPNTRN_SYRIA.Checked = True
        MODULE_FILTER_CPNTRN_SYRIA.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_SYRIA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_SYRIA.Name = "MODULE_FILTER_CPNTRN_SYRIA"
        MODULE_FILTER_CPNTRN_SYRIA.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_SYRIA.Text = "DCS: Syria"
        '
        'MODULE_FILTER_CPNTRN_MARIANAS
        '
        MODULE_FILTER_CPNTRN_MARIANAS.Checked = True
        MODULE_FILTER_CPNTRN_MARIANAS.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_MARIANAS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_MARIANAS.Name = "MODULE_FILTER_CPNTRN_MARIANAS"
        MODULE_FILTER_CPNTRN_MARIANAS.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_MARIANAS.Text = "DCS: Mariana Islands"
        '
        'MODULE_FILTER_CPNTRN_SA
        '
        MODULE_FILTER_CPNTRN_SA.Checked = True
        MODULE_FILTER_CPNTRN_SA.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_SA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_SA.Name = "MODULE_FILTER_CPNTRN_SA"
        MODULE_FILTER_CPNTRN_SA.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_SA.Text = "DCS: South Atlantic / Falklands"
        '
        'MODULE_FILTER_CPNTRN_NORMANDY
        '
        MODULE_FILTER_CPNTRN_NORMANDY.Checked = True
        MODULE_FILTER_CPNTRN_NORMANDY.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_NORMANDY.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_NORMANDY.Name = "MODULE_FILTER_CPNTRN_NORMANDY"
        MODULE_FILTER_CPNTRN_NORMANDY.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_NORMANDY.Text = "DCS: Normandy"
        '
        'MODULE_FILTER_CPNTRN_CHANNEL
        '
        MODULE_FILTER_CPNTRN_CHANNEL.Checked = True
        MODULE_FILTER_CPNTRN_CHANNEL.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_CHANNEL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_CHANNEL.Name = "MODULE_FILTER_CPNTRN_CHANNEL"
        MODULE_FILTER_CPNTRN_CHANNEL.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_CHANNEL.Text = "DCS: The Channel"
        '
        'MODULE_FILTER_CPNTRN_KOLA
        '
        MODULE_FILTER_CPNTRN_KOLA.Checked = True
        MODULE_FILTER_CPNTRN_KOLA.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNTRN_KOLA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNTRN_KOLA.Name = "MODULE_FILTER_CPNTRN_KOLA"
        MODULE_FILTER_CPNTRN_KOLA.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CPNTRN_KOLA.Text = "DCS: KOLA"
        '
        'CAMPAIGN_FILTER_AIRCRAFT
        '
        CAMPAIGN_FILTER_AIRCRAFT.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MODULE_FILTER_CPNAC_A10C, MODULE_FILTER_CPNAC_AH64D, MODULE_FILTER_CPNAC_AJS37, MODULE_FILTER_CPNAC_AV8B, MODULE_FILTER_CPNAC_BF109K4, MODULE_FILTER_CPNAC_F14, MODULE_FILTER_CPNAC_F15C, MODULE_FILTER_CPNAC_F16C, MODULE_FILTER_CPNAC_F18C, MODULE_FILTER_CPNAC_F4E, MODULE_FILTER_CPNAC_F5E, MODULE_FILTER_CPNAC_F86F, MODULE_FILTER_CPNAC_FW190A8, MODULE_FILTER_CPNAC_JF17, MODULE_FILTER_CPNAC_KA50, MODULE_FILTER_CPNAC_L39, MODULE_FILTER_CPNAC_M2K, MODULE_FILTER_CPNAC_MIG21, MODULE_FILTER_CPNAC_MI24, MODULE_FILTER_CPNAC_MI8, MODULE_FILTER_CPNAC_MOSQUITO, MODULE_FILTER_CPNAC_P47D, MODULE_FILTER_CPNAC_P51D, MODULE_FILTER_CPNAC_SPIT, MODULE_FILTER_CPNAC_SU27, MODULE_FILTER_CPNAC_UH1H, MODULE_FILTER_CPNAC_MULTI_01, MODULE_FILTER_CPNAC_MULTI_02, MODULE_FILTER_CPNAC_MULTI_03, MODULE_FILTER_CPNAC_CA})
        CAMPAIGN_FILTER_AIRCRAFT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        CAMPAIGN_FILTER_AIRCRAFT.Name = "CAMPAIGN_FILTER_AIRCRAFT"
        CAMPAIGN_FILTER_AIRCRAFT.Size = New System.Drawing.Size(266, 24)
        CAMPAIGN_FILTER_AIRCRAFT.Text = "By Campaign Aircraft"
        CAMPAIGN_FILTER_AIRCRAFT.ToolTipText = "Filter Campaigns by Aircraft"
        '
        'MODULE_FILTER_CPNAC_A10C
        '
        MODULE_FILTER_CPNAC_A10C.Checked = True
        MODULE_FILTER_CPNAC_A10C.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_A10C.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_A10C.Name = "MODULE_FILTER_CPNAC_A10C"
        MODULE_FILTER_CPNAC_A10C.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_A10C.Text = "DCS: A-10C Warthog"
        '
        'MODULE_FILTER_CPNAC_AH64D
        '
        MODULE_FILTER_CPNAC_AH64D.Checked = True
        MODULE_FILTER_CPNAC_AH64D.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_AH64D.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_AH64D.Name = "MODULE_FILTER_CPNAC_AH64D"
        MODULE_FILTER_CPNAC_AH64D.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_AH64D.Text = "DCS: AH-64D Apache"
        '
        'MODULE_FILTER_CPNAC_AJS37
        '
        MODULE_FILTER_CPNAC_AJS37.Checked = True
        MODULE_FILTER_CPNAC_AJS37.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_AJS37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_AJS37.Name = "MODULE_FILTER_CPNAC_AJS37"
        MODULE_FILTER_CPNAC_AJS37.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_AJS37.Text = "DCS: AJS-37 Viggen"
        '
        'MODULE_FILTER_CPNAC_AV8B
        '
        MODULE_FILTER_CPNAC_AV8B.Checked = True
        MODULE_FILTER_CPNAC_AV8B.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_AV8B.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_AV8B.Name = "MODULE_FILTER_CPNAC_AV8B"
        MODULE_FILTER_CPNAC_AV8B.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_AV8B.Text = "DCS: AV-8B Harrier II"
        '
        'MODULE_FILTER_CPNAC_BF109K4
        '
        MODULE_FILTER_CPNAC_BF109K4.Checked = True
        MODULE_FILTER_CPNAC_BF109K4.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_BF109K4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_BF109K4.Name = "MODULE_FILTER_CPNAC_BF109K4"
        MODULE_FILTER_CPNAC_BF109K4.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_BF109K4.Text = "DCS: Bf-109K4 Kurfürst"
        '
        'MODULE_FILTER_CPNAC_F14
        '
        MODULE_FILTER_CPNAC_F14.Checked = True
        MODULE_FILTER_CPNAC_F14.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F14.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F14.Name = "MODULE_FILTER_CPNAC_F14"
        MODULE_FILTER_CPNAC_F14.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F14.Text = "DCS: F-14A/B Tomcat"
        '
        'MODULE_FILTER_CPNAC_F15C
        '
        MODULE_FILTER_CPNAC_F15C.Checked = True
        MODULE_FILTER_CPNAC_F15C.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F15C.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F15C.Name = "MODULE_FILTER_CPNAC_F15C"
        MODULE_FILTER_CPNAC_F15C.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F15C.Text = "FCS: F-15C Eagle"
        '
        'MODULE_FILTER_CPNAC_F16C
        '
        MODULE_FILTER_CPNAC_F16C.Checked = True
        MODULE_FILTER_CPNAC_F16C.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F16C.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F16C.Name = "MODULE_FILTER_CPNAC_F16C"
        MODULE_FILTER_CPNAC_F16C.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F16C.Text = "DCS: F-16C Viper"
        '
        'MODULE_FILTER_CPNAC_F18C
        '
        MODULE_FILTER_CPNAC_F18C.Checked = True
        MODULE_FILTER_CPNAC_F18C.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F18C.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F18C.Name = "MODULE_FILTER_CPNAC_F18C"
        MODULE_FILTER_CPNAC_F18C.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F18C.Text = "DCS: F/A-18C Hornet"
        '
        'MODULE_FILTER_CPNAC_F4E
        '
        MODULE_FILTER_CPNAC_F4E.Checked = True
        MODULE_FILTER_CPNAC_F4E.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F4E.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F4E.Name = "MODULE_FILTER_CPNAC_F4E"
        MODULE_FILTER_CPNAC_F4E.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F4E.Text = "DCS: F-4E Phantom II"
        '
        'MODULE_FILTER_CPNAC_F5E
        '
        MODULE_FILTER_CPNAC_F5E.Checked = True
        MODULE_FILTER_CPNAC_F5E.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F5E.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F5E.Name = "MODULE_FILTER_CPNAC_F5E"
        MODULE_FILTER_CPNAC_F5E.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F5E.Text = "DCS: F-5E Tiger II"
        '
        'MODULE_FILTER_CPNAC_F86F
        '
        MODULE_FILTER_CPNAC_F86F.Checked = True
        MODULE_FILTER_CPNAC_F86F.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_F86F.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_F86F.Name = "MODULE_FILTER_CPNAC_F86F"
        MODULE_FILTER_CPNAC_F86F.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_F86F.Text = "DCS: F-86F Sabre"
        '
        'MODULE_FILTER_CPNAC_FW190A8
        '
        MODULE_FILTER_CPNAC_FW190A8.Checked = True
        MODULE_FILTER_CPNAC_FW190A8.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_FW190A8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_FW190A8.Name = "MODULE_FILTER_CPNAC_FW190A8"
        MODULE_FILTER_CPNAC_FW190A8.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_FW190A8.Text = "DCS: FW-190A8 Anton"
        '
        'MODULE_FILTER_CPNAC_JF17
        '
        MODULE_FILTER_CPNAC_JF17.Checked = True
        MODULE_FILTER_CPNAC_JF17.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_JF17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_JF17.Name = "MODULE_FILTER_CPNAC_JF17"
        MODULE_FILTER_CPNAC_JF17.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_JF17.Text = "DCS: JF-17 Thunder"
        '
        'MODULE_FILTER_CPNAC_KA50
        '
        MODULE_FILTER_CPNAC_KA50.Checked = True
        MODULE_FILTER_CPNAC_KA50.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_KA50.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_KA50.Name = "MODULE_FILTER_CPNAC_KA50"
        MODULE_FILTER_CPNAC_KA50.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_KA50.Text = "DCS: KA-50 Hokum A"
        '
        'MODULE_FILTER_CPNAC_L39
        '
        MODULE_FILTER_CPNAC_L39.Checked = True
        MODULE_FILTER_CPNAC_L39.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_L39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_L39.Name = "MODULE_FILTER_CPNAC_L39"
        MODULE_FILTER_CPNAC_L39.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_L39.Text = "DCS: L-39ZA Albatros"
        '
        'MODULE_FILTER_CPNAC_M2K
        '
        MODULE_FILTER_CPNAC_M2K.Checked = True
        MODULE_FILTER_CPNAC_M2K.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_M2K.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_M2K.Name = "MODULE_FILTER_CPNAC_M2K"
        MODULE_FILTER_CPNAC_M2K.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_M2K.Text = "DCS: Mirage 2000C"
        '
        'MODULE_FILTER_CPNAC_MIG21
        '
        MODULE_FILTER_CPNAC_MIG21.Checked = True
        MODULE_FILTER_CPNAC_MIG21.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MIG21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MIG21.Name = "MODULE_FILTER_CPNAC_MIG21"
        MODULE_FILTER_CPNAC_MIG21.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MIG21.Text = "DCS: MIG-21Bis Fishbed"
        '
        'MODULE_FILTER_CPNAC_MI24
        '
        MODULE_FILTER_CPNAC_MI24.Checked = True
        MODULE_FILTER_CPNAC_MI24.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MI24.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MI24.Name = "MODULE_FILTER_CPNAC_MI24"
        MODULE_FILTER_CPNAC_MI24.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MI24.Text = "DCS: Mi-24P Hind"
        '
        'MODULE_FILTER_CPNAC_MI8
        '
        MODULE_FILTER_CPNAC_MI8.Checked = True
        MODULE_FILTER_CPNAC_MI8.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MI8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MI8.Name = "MODULE_FILTER_CPNAC_MI8"
        MODULE_FILTER_CPNAC_MI8.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MI8.Text = "DCS: Mi-8MTV2 Hip"
        '
        'MODULE_FILTER_CPNAC_MOSQUITO
        '
        MODULE_FILTER_CPNAC_MOSQUITO.Checked = True
        MODULE_FILTER_CPNAC_MOSQUITO.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MOSQUITO.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MOSQUITO.Name = "MODULE_FILTER_CPNAC_MOSQUITO"
        MODULE_FILTER_CPNAC_MOSQUITO.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MOSQUITO.Text = "DCS: Mosquito FB Mk. VI"
        '
        'MODULE_FILTER_CPNAC_P47D
        '
        MODULE_FILTER_CPNAC_P47D.Checked = True
        MODULE_FILTER_CPNAC_P47D.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_P47D.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_P47D.Name = "MODULE_FILTER_CPNAC_P47D"
        MODULE_FILTER_CPNAC_P47D.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_P47D.Text = "DCS: P-47D Thunderbolt"
        '
        'MODULE_FILTER_CPNAC_P51D
        '
        MODULE_FILTER_CPNAC_P51D.Checked = True
        MODULE_FILTER_CPNAC_P51D.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_P51D.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_P51D.Name = "MODULE_FILTER_CPNAC_P51D"
        MODULE_FILTER_CPNAC_P51D.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_P51D.Text = "DCS: P-51D Mustang"
        '
        'MODULE_FILTER_CPNAC_SPIT
        '
        MODULE_FILTER_CPNAC_SPIT.Checked = True
        MODULE_FILTER_CPNAC_SPIT.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_SPIT.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_SPIT.Name = "MODULE_FILTER_CPNAC_SPIT"
        MODULE_FILTER_CPNAC_SPIT.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_SPIT.Text = "DCS: Spitfire LF Mk. IX"
        '
        'MODULE_FILTER_CPNAC_SU27
        '
        MODULE_FILTER_CPNAC_SU27.Checked = True
        MODULE_FILTER_CPNAC_SU27.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_SU27.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_SU27.Name = "MODULE_FILTER_CPNAC_SU27"
        MODULE_FILTER_CPNAC_SU27.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_SU27.Text = "FCS: Su-27 Flanker"
        '
        'MODULE_FILTER_CPNAC_UH1H
        '
        MODULE_FILTER_CPNAC_UH1H.Checked = True
        MODULE_FILTER_CPNAC_UH1H.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_UH1H.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_UH1H.Name = "MODULE_FILTER_CPNAC_UH1H"
        MODULE_FILTER_CPNAC_UH1H.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_UH1H.Text = "DCS: UH-1H Huey"
        '
        'MODULE_FILTER_CPNAC_MULTI_01
        '
        MODULE_FILTER_CPNAC_MULTI_01.Checked = True
        MODULE_FILTER_CPNAC_MULTI_01.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MULTI_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MULTI_01.Name = "MODULE_FILTER_CPNAC_MULTI_01"
        MODULE_FILTER_CPNAC_MULTI_01.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MULTI_01.Text = "DCS: F-86F Sabre or DCS: MIG-15Bis Fagot"
        '
        'MODULE_FILTER_CPNAC_MULTI_02
        '
        MODULE_FILTER_CPNAC_MULTI_02.Checked = True
        MODULE_FILTER_CPNAC_MULTI_02.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MULTI_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MULTI_02.Name = "MODULE_FILTER_CPNAC_MULTI_02"
        MODULE_FILTER_CPNAC_MULTI_02.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MULTI_02.Text = "DCS: KA-50 Hokum A or DCS: Mi-8MTV2 Hip"
        '
        'MODULE_FILTER_CPNAC_MULTI_03
        '
        MODULE_FILTER_CPNAC_MULTI_03.Checked = True
        MODULE_FILTER_CPNAC_MULTI_03.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_MULTI_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_MULTI_03.Name = "MODULE_FILTER_CPNAC_MULTI_03"
        MODULE_FILTER_CPNAC_MULTI_03.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_MULTI_03.Text = "DCS: UH-1H Huey or DCS: SA-342 Gazelle"
        '
        'MODULE_FILTER_CPNAC_CA
        '
        MODULE_FILTER_CPNAC_CA.Checked = True
        MODULE_FILTER_CPNAC_CA.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_CPNAC_CA.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CPNAC_CA.Name = "MODULE_FILTER_CPNAC_CA"
        MODULE_FILTER_CPNAC_CA.Size = New System.Drawing.Size(358, 24)
        MODULE_FILTER_CPNAC_CA.Text = "DCS: Combined Arms"
        '
        'MODULE_FILTER_SEPARATOR_03
        '
        MODULE_FILTER_SEPARATOR_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_SEPARATOR_03.Name = "MODULE_FILTER_SEPARATOR_03"
        MODULE_FILTER_SEPARATOR_03.Size = New System.Drawing.Size(263, 6)
        '
        'MODULE_FILTER_STATUS
        '
        MODULE_FILTER_STATUS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MODULE_FILTER_STATUS_INSTALLED, MODULE_FILTER_STATUS_NOTINSTALLED})
        MODULE_FILTER_STATUS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_STATUS.Name = "MODULE_FILTER_STATUS"
        MODULE_FILTER_STATUS.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_STATUS.Text = "By Module Installed Status"
        '
        'MODULE_FILTER_STATUS_INSTALLED
        '
        MODULE_FILTER_STATUS_INSTALLED.Checked = True
        MODULE_FILTER_STATUS_INSTALLED.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_STATUS_INSTALLED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_STATUS_INSTALLED.Name = "MODULE_FILTER_STATUS_INSTALLED"
        MODULE_FILTER_STATUS_INSTALLED.Size = New System.Drawing.Size(156, 24)
        MODULE_FILTER_STATUS_INSTALLED.Text = "Installed"
        '
        'MODULE_FILTER_STATUS_NOTINSTALLED
        '
        MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True
        MODULE_FILTER_STATUS_NOTINSTALLED.CheckState = System.Windows.Forms.CheckState.Checked
        MODULE_FILTER_STATUS_NOTINSTALLED.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_STATUS_NOTINSTALLED.Name = "MODULE_FILTER_STATUS_NOTINSTALLED"
        MODULE_FILTER_STATUS_NOTINSTALLED.Size = New System.Drawing.Size(156, 24)
        MODULE_FILTER_STATUS_NOTINSTALLED.Text = "Not Installed"
        '
        'MODULE_FILTER_SEPARATOR_04
        '
        MODULE_FILTER_SEPARATOR_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_SEPARATOR_04.Name = "MODULE_FILTER_SEPARATOR_04"
        MODULE_FILTER_SEPARATOR_04.Size = New System.Drawing.Size(263, 6)
        '
        'MODULE_FILTER_STATUS_RESET
        '
        MODULE_FILTER_STATUS_RESET.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_STATUS_RESET.Name = "MODULE_FILTER_STATUS_RESET"
        MODULE_FILTER_STATUS_RESET.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_STATUS_RESET.Text = "Reset All Filters"
        '
        'MODULE_FILTER_SEPARATOR_05
        '
        MODULE_FILTER_SEPARATOR_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_SEPARATOR_05.Name = "MODULE_FILTER_SEPARATOR_05"
        MODULE_FILTER_SEPARATOR_05.Size = New System.Drawing.Size(263, 6)
        '
        'MODULE_FILTER_CHECK_ALL
        '
        MODULE_FILTER_CHECK_ALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_CHECK_ALL.Name = "MODULE_FILTER_CHECK_ALL"
        MODULE_FILTER_CHECK_ALL.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_CHECK_ALL.Text = "Check All Modules In Category"
        MODULE_FILTER_CHECK_ALL.ToolTipText = "Checks all modules in the current Module Category"
        '
        'MODULE_FILTER_UNCHECK_ALL
        '
        MODULE_FILTER_UNCHECK_ALL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        MODULE_FILTER_UNCHECK_ALL.Name = "MODULE_FILTER_UNCHECK_ALL"
        MODULE_FILTER_UNCHECK_ALL.Size = New System.Drawing.Size(266, 24)
        MODULE_FILTER_UNCHECK_ALL.Text = "Un-Check All Modules In Category"
        MODULE_FILTER_UNCHECK_ALL.ToolTipText = "Un-Checks all modules in the current Module Category"
        '
        'BUILD_MANAGEMENT_MENU
        '
        BUILD_MANAGEMENT_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        BUILD_MANAGEMENT_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        BUILD_MANAGEMENT_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {BUILD_MANAGEMENT_SAVED_GAMES_HEADER, BUILD_MANAGEMENT_SEPARATOR_01, BUILD_MANAGEMENT_MENU_CONFIG, BUILD_MANAGEMENT_MENU_SHADERS, BUILD_MANAGEMENT_MENU_METASHADERS, BUILD_MANAGEMENT_MENU_LOGS, BUILD_MANAGEMENT_MENU_MISSIONS, BUILD_MANAGEMENT_MENU_SCREENSHOTS, BUILD_MANAGEMENT_MENU_TRACKS, BUILD_MANAGEMENT_MENU_LIVERIES, BUILD_MANAGEMENT_MENU_MODS, BUILD_MANAGEMENT_SEPARATOR_02, BUILD_MANAGEMENT_MENU_AIRCRAFT, BUILD_MANAGEMENT_MENU_TERRAIN, BUILD_MANAGEMENT_MENU_TECHNOLOGY, BUILD_MANAGEMENT_MENU_CAMPAIGNS, BUILD_MANAGEMENT_MENU_RESOURCE, BUILD_MANAGEMENT_MENU_SERVICE, BUILD_MANAGEMENT_SEPARATOR_03, BUILD_MANAGEMENT_MENU_PROFILE, BUILD_MANAGEMENT_MENU_TACVIEW})
        BUILD_MANAGEMENT_MENU.Name = "ContextMenuStrip_MODULE_MENU"
        BUILD_MANAGEMENT_MENU.ShowImageMargin = False
        BUILD_MANAGEMENT_MENU.Size = New System.Drawing.Size(225, 418)
        '
        'BUILD_MANAGEMENT_SAVED_GAMES_HEADER
        '
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.Enabled = False
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.Name = "BUILD_MANAGEMENT_SAVED_GAMES_HEADER"
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.Size = New System.Drawing.Size(224, 22)
        BUILD_MANAGEMENT_SAVED_GAMES_HEADER.Text = "Manage User Profile Folders"
        '
        'BUILD_MANAGEMENT_SEPARATOR_01
        '
        BUILD_MANAGEMENT_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_SEPARATOR_01.Name = "BUILD_MANAGEMENT_SEPARATOR_01"
        BUILD_MANAGEMENT_SEPARATOR_01.Size = New System.Drawing.Size(221, 6)
        '
        'BUILD_MANAGEMENT_MENU_CONFIG
        '
        BUILD_MANAGEMENT_MENU_CONFIG.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {BUILD_MANAGEMENT_MENU_CONFIG_BACKUP, BUILD_MANAGEMENT_MENU_CONFIG_DELETE})
        BUILD_MANAGEMENT_MENU_CONFIG.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_CONFIG.Name = "BUILD_MANAGEMENT_MENU_CONFIG"
        BUILD_MANAGEMENT_MENU_CONFIG.Size = New System.Drawing.Size(224, 22)
        BUILD_MANAGEMENT_MENU_CONFIG.Text = "Config Folder"
        '
        'BUILD_MANAGEMENT_MENU_CONFIG_BACKUP
        '
        BUILD_MANAGEMENT_MENU_CONFIG_BACKUP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_CONFIG_BACKUP.Name = "BUILD_MANAGEMENT_MENU_CONFIG_BACKUP"
        BUILD_MANAGEMENT_MENU_CONFIG_BACKUP.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_CONFIG_BACKUP.Text = "Backup Folder"
        '
        'BUILD_MANAGEMENT_MENU_CONFIG_DELETE
        '
        BUILD_MANAGEMENT_MENU_CONFIG_DELETE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_CONFIG_DELETE.Name = "BUILD_MANAGEMENT_MENU_CONFIG_DELETE"
        BUILD_MANAGEMENT_MENU_CONFIG_DELETE.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_CONFIG_DELETE.Text = "Delete Folder"
        '
        'BUILD_MANAGEMENT_MENU_SHADERS
        '
        BUILD_MANAGEMENT_MENU_SHADERS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {BUILD_MANAGEMENT_MENU_SHADERS_BACKUP, BUILD_MANAGEMENT_MENU_SHADERS_DELETE})
        BUILD_MANAGEMENT_MENU_SHADERS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_SHADERS.Name = "BUILD_MANAGEMENT_MENU_SHADERS"
        BUILD_MANAGEMENT_MENU_SHADERS.Size = New System.Drawing.Size(224, 22)
        BUILD_MANAGEMENT_MENU_SHADERS.Text = "Shaders Folder"
        '
        'BUILD_MANAGEMENT_MENU_SHADERS_BACKUP
        '
        BUILD_MANAGEMENT_MENU_SHADERS_BACKUP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_SHADERS_BACKUP.Name = "BUILD_MANAGEMENT_MENU_SHADERS_BACKUP"
        BUILD_MANAGEMENT_MENU_SHADERS_BACKUP.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_SHADERS_BACKUP.Text = "Backup Folder"
        '
        'BUILD_MANAGEMENT_MENU_SHADERS_DELETE
        '
        BUILD_MANAGEMENT_MENU_SHADERS_DELETE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_SHADERS_DELETE.Name = "BUILD_MANAGEMENT_MENU_SHADERS_DELETE"
        BUILD_MANAGEMENT_MENU_SHADERS_DELETE.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_SHADERS_DELETE.Text = "Delete Folder"
        '
        'BUILD_MANAGEMENT_MENU_METASHADERS
        '
        BUILD_MANAGEMENT_MENU_METASHADERS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP, BUILD_MANAGEMENT_MENU_METASHADERS_DELETE})
        BUILD_MANAGEMENT_MENU_METASHADERS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_METASHADERS.Name = "BUILD_MANAGEMENT_MENU_METASHADERS"
        BUILD_MANAGEMENT_MENU_METASHADERS.Size = New System.Drawing.Size(224, 22)
        BUILD_MANAGEMENT_MENU_METASHADERS.Text = "Meta Shaders Folder"
        '
        'BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP
        '
        BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP.Name = "BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP"
        BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP.Text = "Backup Folder"
        '
        'BUILD_MANAGEMENT_MENU_METASHADERS_DELETE
        '
        BUILD_MANAGEMENT_MENU_METASHADERS_DELETE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_METASHADERS_DELETE.Name = "BUILD_MANAGEMENT_MENU_METASHADERS_DELETE"
        BUILD_MANAGEMENT_MENU_METASHADERS_DELETE.Size = New System.Drawing.Size(149, 22)
        BUILD_MANAGEMENT_MENU_METASHADERS_DELETE.Text = "Delete Folder"
        '
        'BUILD_MANAGEMENT_MENU_LOGS
        '
        BUILD_MANAGEMENT_MENU_LOGS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {BUILD_MANAGEMENT_MENU_LOGS_BACKUP, BUILD_MANAGEMENT_MENU_LOGS_DELETE})
        BUILD_MANAGEMENT_MENU_LOGS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_LOGS.Name = "BUILD_MANAGEMENT_MENU_LOGS"
        BUILD_MANAGEMENT_MENU_LOGS.Size = New System.Drawing.Size(224, 22)
        BUILD_MANAGEMENT_MENU_LOGS.Text = "Logs Folder"
        '
        'BUILD_MANAGEMENT_MENU_LOGS_BACKUP
        '
        BUILD_MANAGEMENT_MENU_LOGS_BACKUP.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        BUILD_MANAGEMENT_MENU_LOGS_BACKUP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        BUILD_MANAGEMENT_MENU_LOGS_BACKUP.Name = "BUILD_MANAGEMENT_MENU_LOGS_BACKUP"
    End Sub

End Class
