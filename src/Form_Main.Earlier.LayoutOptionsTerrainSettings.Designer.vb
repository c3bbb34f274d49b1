Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart47()
        Me.MetroSetLabel_TERRAIN_QUALITY.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_TERRAIN_QUALITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TERRAIN_QUALITY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TERRAIN_QUALITY.TabIndex = 5088
        Me.MetroSetLabel_TERRAIN_QUALITY.Text = "Terrain and Objects Rendering Quality"
        Me.MetroSetLabel_TERRAIN_QUALITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_TERRAIN_QUALITY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TERRAIN_QUALITY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TERRAIN_RENDERING
        '
        Me.MetroSetLabel_TERRAIN_RENDERING.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_TERRAIN_RENDERING.IsDerivedStyle = True
        Me.MetroSetLabel_TERRAIN_RENDERING.Location = New System.Drawing.Point(0, 190)
        Me.MetroSetLabel_TERRAIN_RENDERING.Name = "MetroSetLabel_TERRAIN_RENDERING"
        Me.MetroSetLabel_TERRAIN_RENDERING.Size = New System.Drawing.Size(324, 18)
        Me.MetroSetLabel_TERRAIN_RENDERING.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TERRAIN_RENDERING.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TERRAIN_RENDERING.TabIndex = 5087
        Me.MetroSetLabel_TERRAIN_RENDERING.Text = "Terrain And Objects Rendering Distances"
        Me.MetroSetLabel_TERRAIN_RENDERING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_TERRAIN_RENDERING.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TERRAIN_RENDERING.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_CHIMSMK_VALUE
        '
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Location = New System.Drawing.Point(496, 376)
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Name = "MetroSetLabel_USER_CHIMSMK_VALUE"
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.TabIndex = 4793
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_CHIMSMK_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_CLUTTER_VALUE
        '
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_CLUTTER_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Location = New System.Drawing.Point(496, 351)
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Name = "MetroSetLabel_USER_CLUTTER_VALUE"
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_CLUTTER_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_CLUTTER_VALUE.TabIndex = 4792
        Me.MetroSetLabel_USER_CLUTTER_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_CLUTTER_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_CLUTTER_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_CLUTTER_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_FRRSTDIST_VALUE
        '
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Location = New System.Drawing.Point(496, 261)
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Name = "MetroSetLabel_USER_FRRSTDIST_VALUE"
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.TabIndex = 4791
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_FRRSTDIST_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_SMOKE
        '
        Me.MetroSetTrackBar_USER_SMOKE.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_SMOKE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_SMOKE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_SMOKE.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_SMOKE.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_SMOKE.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_SMOKE.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_SMOKE.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_SMOKE.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_SMOKE.Location = New System.Drawing.Point(203, 378)
        Me.MetroSetTrackBar_USER_SMOKE.Maximum = 10
        Me.MetroSetTrackBar_USER_SMOKE.Minimum = 0
        Me.MetroSetTrackBar_USER_SMOKE.Name = "MetroSetTrackBar_USER_SMOKE"
        Me.MetroSetTrackBar_USER_SMOKE.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_SMOKE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_SMOKE.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_SMOKE.TabIndex = 4796
        Me.MetroSetTrackBar_USER_SMOKE.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_SMOKE.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_SMOKE, "Sets Terrain Chimney Smoke Density(Avg to Large FPS Hit)(Increases Render Load)")
        Me.MetroSetTrackBar_USER_SMOKE.Value = 1
        Me.MetroSetTrackBar_USER_SMOKE.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Location = New System.Drawing.Point(6, 376)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.TabIndex = 4790
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.Text = "Chimney Smoke Density"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_GRASS
        '
        Me.MetroSetTrackBar_USER_GRASS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GRASS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_GRASS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_GRASS.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_GRASS.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_GRASS.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_GRASS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_GRASS.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_GRASS.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_GRASS.Location = New System.Drawing.Point(203, 353)
        Me.MetroSetTrackBar_USER_GRASS.Maximum = 1500
        Me.MetroSetTrackBar_USER_GRASS.Minimum = 0
        Me.MetroSetTrackBar_USER_GRASS.Name = "MetroSetTrackBar_USER_GRASS"
        Me.MetroSetTrackBar_USER_GRASS.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_GRASS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_GRASS.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_GRASS.TabIndex = 4795
        Me.MetroSetTrackBar_USER_GRASS.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_GRASS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_GRASS, "Sets teh Grass/Terrain Clutter Density (Avg to Med FPS Hit)(Increases Render Load)")
        Me.MetroSetTrackBar_USER_GRASS.Value = 1
        Me.MetroSetTrackBar_USER_GRASS.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Location = New System.Drawing.Point(6, 351)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.TabIndex = 4789
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.Text = "Clutter / Grass Density"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_FORREST_VIS
        '
        Me.MetroSetTrackBar_USER_FORREST_VIS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_VIS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_FORREST_VIS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_VIS.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_FORREST_VIS.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_VIS.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_VIS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_FORREST_VIS.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_VIS.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_FORREST_VIS.Location = New System.Drawing.Point(203, 263)
        Me.MetroSetTrackBar_USER_FORREST_VIS.Maximum = 100
        Me.MetroSetTrackBar_USER_FORREST_VIS.Minimum = 30
        Me.MetroSetTrackBar_USER_FORREST_VIS.Name = "MetroSetTrackBar_USER_FORREST_VIS"
        Me.MetroSetTrackBar_USER_FORREST_VIS.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_FORREST_VIS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_FORREST_VIS.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_FORREST_VIS.TabIndex = 4794
        Me.MetroSetTrackBar_USER_FORREST_VIS.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_FORREST_VIS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_FORREST_VIS, "Sets the Forrest Rendering Distance (Avg to High FPS Hit)(Increases Rendering Loa" &
        "d)")
        Me.MetroSetTrackBar_USER_FORREST_VIS.Value = 30
        Me.MetroSetTrackBar_USER_FORREST_VIS.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Location = New System.Drawing.Point(6, 261)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.TabIndex = 4788
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.Text = "Forrest Rendering Distance"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_FRRSTQUAL_VALUE
        '
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Location = New System.Drawing.Point(496, 149)
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Name = "MetroSetLabel_USER_FRRSTQUAL_VALUE"
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.TabIndex = 4784
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_FRRSTQUAL_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_SCNRYQUAL_VALUE
        '
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Location = New System.Drawing.Point(496, 124)
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Name = "MetroSetLabel_USER_SCNRYQUAL_VALUE"
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.TabIndex = 4783
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_SCNRYQUAL_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_SCENERY_QUALITY
        '
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Location = New System.Drawing.Point(203, 126)
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Maximum = 10
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Minimum = 1
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Name = "MetroSetTrackBar_USER_SCENERY_QUALITY"
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.TabIndex = 4786
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_SCENERY_QUALITY, "Sets the Scenery Render Quality (LOD Multiplier for Scenery Objects)(Avg FPS Hit)" &
        "(Increases Render Load)")
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1
        Me.MetroSetTrackBar_USER_SCENERY_QUALITY.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Location = New System.Drawing.Point(6, 124)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.TabIndex = 4782
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.Text = "Scenery Rendering Quality"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_FORREST_DETAILS
        '
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Location = New System.Drawing.Point(203, 151)
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Maximum = 10
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Minimum = 1
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Name = "MetroSetTrackBar_USER_FORREST_DETAILS"
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.TabIndex = 4787
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_FORREST_DETAILS, "Sets the Forrest Rendering Quality (LOD Multiplier)(Avg to High FPS Hit)(Increase" &
        "s Rendering Load)")
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1
        Me.MetroSetTrackBar_USER_FORREST_DETAILS.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Location = New System.Drawing.Point(6, 149)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.TabIndex = 4781
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.Text = "Forrest Rendering Quality"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_PRELOAD_VALUE
        '
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_PRELOAD_VALUE.IsDerivedStyle = True
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Location = New System.Drawing.Point(496, 237)
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Name = "MetroSetLabel_USER_PRELOAD_VALUE"
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Size = New System.Drawing.Size(165, 20)
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_PRELOAD_VALUE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_PRELOAD_VALUE.TabIndex = 4779
        Me.MetroSetLabel_USER_PRELOAD_VALUE.Text = "Value"
        Me.MetroSetLabel_USER_PRELOAD_VALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_PRELOAD_VALUE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_PRELOAD_VALUE.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_PRELOAD
        '
        Me.MetroSetTrackBar_USER_PRELOAD.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_PRELOAD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_PRELOAD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_PRELOAD.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_PRELOAD.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_PRELOAD.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_PRELOAD.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_PRELOAD.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_PRELOAD.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_PRELOAD.Location = New System.Drawing.Point(203, 239)
        Me.MetroSetTrackBar_USER_PRELOAD.Maximum = 150000
        Me.MetroSetTrackBar_USER_PRELOAD.Minimum = 100
        Me.MetroSetTrackBar_USER_PRELOAD.Name = "MetroSetTrackBar_USER_PRELOAD"
        Me.MetroSetTrackBar_USER_PRELOAD.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_PRELOAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_PRELOAD.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_PRELOAD.TabIndex = 4785
        Me.MetroSetTrackBar_USER_PRELOAD.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_PRELOAD.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_PRELOAD, "Sets the Preload Radius")
        Me.MetroSetTrackBar_USER_PRELOAD.Value = 100
        Me.MetroSetTrackBar_USER_PRELOAD.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Location = New System.Drawing.Point(6, 237)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.TabIndex = 4780
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.Text = "Preload Radius"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_USER_TRNLOD
        '
        Me.MetroSetLabel_USER_TRNLOD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_USER_TRNLOD.IsDerivedStyle = True
        Me.MetroSetLabel_USER_TRNLOD.Location = New System.Drawing.Point(496, 98)
        Me.MetroSetLabel_USER_TRNLOD.Name = "MetroSetLabel_USER_TRNLOD"
        Me.MetroSetLabel_USER_TRNLOD.Size = New System.Drawing.Size(106, 20)
        Me.MetroSetLabel_USER_TRNLOD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_USER_TRNLOD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_USER_TRNLOD.TabIndex = 4778
        Me.MetroSetLabel_USER_TRNLOD.Text = "Value"
        Me.MetroSetLabel_USER_TRNLOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_USER_TRNLOD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_USER_TRNLOD.ThemeName = "MetroLight"
        '
        'MetroSetTrackBar_USER_TRN_LOD_MULTI
        '
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.DisabledBorderColor = System.Drawing.Color.Empty
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.DisabledHandlerColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.DisabledValueColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.HandlerColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.IsDerivedStyle = True
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Location = New System.Drawing.Point(203, 100)
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Maximum = 20
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Minimum = 1
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Name = "MetroSetTrackBar_USER_TRN_LOD_MULTI"
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Size = New System.Drawing.Size(287, 16)
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.StyleManager = Me.StyleManager1
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.TabIndex = 4777
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.ThemeAuthor = "Narwin"
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetTrackBar_USER_TRN_LOD_MULTI, "LOD Multiplier (The Higher the Value the More Details as Distance)(Avg to Large F" &
        "PS Hit)(Increases Render Load Above 1.0)")
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.Value = 10
        Me.MetroSetTrackBar_USER_TRN_LOD_MULTI.ValueColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Location = New System.Drawing.Point(6, 98)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.TabIndex = 4776
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Text = "Terrain LOD Multiplier"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_WATER
        '
        Me.MetroSetComboBox_USER_WATER.AllowDrop = True
        Me.MetroSetComboBox_USER_WATER.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_WATER.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.CausesValidation = False
        Me.MetroSetComboBox_USER_WATER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_WATER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_WATER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_WATER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_WATER.FormattingEnabled = True
        Me.MetroSetComboBox_USER_WATER.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_WATER.ItemHeight = 16
        Me.MetroSetComboBox_USER_WATER.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH"})
        Me.MetroSetComboBox_USER_WATER.Location = New System.Drawing.Point(203, 71)
        Me.MetroSetComboBox_USER_WATER.Name = "MetroSetComboBox_USER_WATER"
        Me.MetroSetComboBox_USER_WATER.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_WATER.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_WATER.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_WATER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_WATER.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_WATER.TabIndex = 4775
        Me.MetroSetComboBox_USER_WATER.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_WATER.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_WATER, "Sets Water Rendering / Quality (Avg to High FPS Hit)(Increases Rendering Load)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_WATER
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Location = New System.Drawing.Point(6, 72)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_WATER"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.TabIndex = 4770
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.Text = "Water Rendering Quality"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_WATER.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_ATMOS
        '
        Me.MetroSetComboBox_USER_ATMOS.AllowDrop = True
        Me.MetroSetComboBox_USER_ATMOS.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_ATMOS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.CausesValidation = False
        Me.MetroSetComboBox_USER_ATMOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_ATMOS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_ATMOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_ATMOS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_ATMOS.FormattingEnabled = True
        Me.MetroSetComboBox_USER_ATMOS.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_ATMOS.ItemHeight = 16
        Me.MetroSetComboBox_USER_ATMOS.Items.AddRange(New Object() {"LOW", "STANDARD", "HIGH", "ULTRA"})
        Me.MetroSetComboBox_USER_ATMOS.Location = New System.Drawing.Point(203, 46)
        Me.MetroSetComboBox_USER_ATMOS.Name = "MetroSetComboBox_USER_ATMOS"
        Me.MetroSetComboBox_USER_ATMOS.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_ATMOS.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_ATMOS.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_ATMOS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_ATMOS.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_ATMOS.TabIndex = 4774
        Me.MetroSetComboBox_USER_ATMOS.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_ATMOS.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_ATMOS, "Sets Clouds / Atmosphere Quality (Med to High FPS Hit)(Increases Render Load, Incr" &
        "eases Shader Load, Increases GPU Memory usage)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Location = New System.Drawing.Point(6, 47)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.TabIndex = 4769
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.Text = "Atmosphere / Clouds Quality"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_CIVTRF
        '
        Me.MetroSetComboBox_USER_CIVTRF.AllowDrop = True
        Me.MetroSetComboBox_USER_CIVTRF.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_CIVTRF.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.CausesValidation = False
        Me.MetroSetComboBox_USER_CIVTRF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_CIVTRF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_CIVTRF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_CIVTRF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_CIVTRF.FormattingEnabled = True
        Me.MetroSetComboBox_USER_CIVTRF.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_CIVTRF.ItemHeight = 16
        Me.MetroSetComboBox_USER_CIVTRF.Items.AddRange(New Object() {"DISABLED", "LOW", "MEDIUM", "HIGH"})
        Me.MetroSetComboBox_USER_CIVTRF.Location = New System.Drawing.Point(203, 325)
        Me.MetroSetComboBox_USER_CIVTRF.Name = "MetroSetComboBox_USER_CIVTRF"
        Me.MetroSetComboBox_USER_CIVTRF.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_CIVTRF.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_CIVTRF.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_CIVTRF.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_CIVTRF.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_CIVTRF.TabIndex = 4773
        Me.MetroSetComboBox_USER_CIVTRF.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_CIVTRF.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_CIVTRF, "Sets Civilian traffic (Avg to Medium FPS Hit)(Increases Render Load)(Increases CPU" &
        " Pathing Usage)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Location = New System.Drawing.Point(6, 326)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.TabIndex = 4768
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.Text = "Civilian Traffic Density"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_VISRNG
        '
        Me.MetroSetComboBox_USER_VISRNG.AllowDrop = True
        Me.MetroSetComboBox_USER_VISRNG.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_VISRNG.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.CausesValidation = False
        Me.MetroSetComboBox_USER_VISRNG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_VISRNG.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_VISRNG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_VISRNG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_VISRNG.FormattingEnabled = True
        Me.MetroSetComboBox_USER_VISRNG.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_VISRNG.ItemHeight = 16
        Me.MetroSetComboBox_USER_VISRNG.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH", "ULTRA", "EXTREME"})
        Me.MetroSetComboBox_USER_VISRNG.Location = New System.Drawing.Point(203, 211)
        Me.MetroSetComboBox_USER_VISRNG.Name = "MetroSetComboBox_USER_VISRNG"
        Me.MetroSetComboBox_USER_VISRNG.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_VISRNG.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_VISRNG.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_VISRNG.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_VISRNG.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_VISRNG.TabIndex = 4772
        Me.MetroSetComboBox_USER_VISRNG.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_VISRNG.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_VISRNG, "Sets Visibility Range (Avg to Large FPS Hit)(Inreases Render Load, GPU Memory usa" &
        "ge, System Memory usage)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Location = New System.Drawing.Point(6, 212)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.TabIndex = 4767
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.Text = "Visibility Range"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE.ThemeName = "MetroLight"
        '
        'MetroSetComboBox_USER_TRNTEX
        '
        Me.MetroSetComboBox_USER_TRNTEX.AllowDrop = True
        Me.MetroSetComboBox_USER_TRNTEX.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.BackColor = System.Drawing.Color.Transparent
        Me.MetroSetComboBox_USER_TRNTEX.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.BorderColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.CausesValidation = False
        Me.MetroSetComboBox_USER_TRNTEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroSetComboBox_USER_TRNTEX.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroSetComboBox_USER_TRNTEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroSetComboBox_USER_TRNTEX.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroSetComboBox_USER_TRNTEX.FormattingEnabled = True
        Me.MetroSetComboBox_USER_TRNTEX.IsDerivedStyle = True
        Me.MetroSetComboBox_USER_TRNTEX.ItemHeight = 16
        Me.MetroSetComboBox_USER_TRNTEX.Items.AddRange(New Object() {"LOW", "HIGH"})
        Me.MetroSetComboBox_USER_TRNTEX.Location = New System.Drawing.Point(203, 21)
        Me.MetroSetComboBox_USER_TRNTEX.Name = "MetroSetComboBox_USER_TRNTEX"
        Me.MetroSetComboBox_USER_TRNTEX.SelectedItemBackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MetroSetComboBox_USER_TRNTEX.SelectedItemForeColor = System.Drawing.Color.White
        Me.MetroSetComboBox_USER_TRNTEX.Size = New System.Drawing.Size(121, 22)
        Me.MetroSetComboBox_USER_TRNTEX.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetComboBox_USER_TRNTEX.StyleManager = Me.StyleManager1
        Me.MetroSetComboBox_USER_TRNTEX.TabIndex = 4771
        Me.MetroSetComboBox_USER_TRNTEX.ThemeAuthor = "Narwin"
        Me.MetroSetComboBox_USER_TRNTEX.ThemeName = "MetroLight"
        Me.ToolTip1.SetToolTip(Me.MetroSetComboBox_USER_TRNTEX, "Sets Terrain Textures Quality (Small to Avg FPS Hit)(Increased GPU Memory usage, " &
        "Increased System Memory usage)")
        '
        'MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES
        '
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.IsDerivedStyle = True
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Location = New System.Drawing.Point(6, 22)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Name = "MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Size = New System.Drawing.Size(318, 20)
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.TabIndex = 4766
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.Text = "Terrain Textures Quality"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES.ThemeName = "MetroLight"
        '
        'TAB_CONTROL_OPTIONS_VR
        '
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_ZOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_HANDCONTR_ZOFFSET)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_ZOFF)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_YOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_HANDCONTR_YOFFSET)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_YOFF)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_XOFF_VALUE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetTrackBar_HANDCONTR_XOFFSET)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONTR_XOFF)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetComboBox_HANDCONTROLLER_POINTER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERPOINTER)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERJOINT)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HANDCONOPTIONS)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_BOXMOUSE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_BOXCURSOR)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_MOUSEOPTIONS)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_MIRROROPTIONS)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_HEADSETOPTIONS)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_GRIPONLY)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_GRIP)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_THROTTLE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_STICK)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel5MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSTK)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_DEBUG)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERDEBUG)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HANDCON_ENABLE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_HANDCONTROLLERSENABLE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_HMDAUDIO)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_BUILTINAUDIO)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetSwitch_USER_VR_USEMOUSE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetLabel_PRESETEDITOR_USEMOUSE)
        Me.TAB_CONTROL_OPTIONS_VR.Controls.Add(Me.MetroSetComboBox_VR_MIRROR_SOURCE)

    End Sub

End Class
