Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'MetroSetLabel_PR_SIZE
        '
        Me.MetroSetLabel_PR_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_PR_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PR_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PR_SIZE.TabIndex = 2059
        Me.MetroSetLabel_PR_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_PR_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PR_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PR_SIZE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_DCMODS_BM_PER
        '
        Me.MetroSetLabel_DCMODS_BM_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_DCMODS_BM_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS_BM_PER.IsDerivedStyle = True
        Me.MetroSetLabel_DCMODS_BM_PER.Location = New System.Drawing.Point(339, 409)
        Me.MetroSetLabel_DCMODS_BM_PER.Name = "MetroSetLabel_DCMODS_BM_PER"
        Me.MetroSetLabel_DCMODS_BM_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_DCMODS_BM_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DCMODS_BM_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DCMODS_BM_PER.TabIndex = 2057
        Me.MetroSetLabel_DCMODS_BM_PER.Text = "0.00%"
        Me.MetroSetLabel_DCMODS_BM_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS_BM_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DCMODS_BM_PER.ThemeName = "MetroLight"
        '
        'BUILD_STATS_DISC
        '
        Me.BUILD_STATS_DISC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_DISC.IsDerivedStyle = True
        Me.BUILD_STATS_DISC.Location = New System.Drawing.Point(76, 409)
        Me.BUILD_STATS_DISC.Name = "BUILD_STATS_DISC"
        Me.BUILD_STATS_DISC.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_DISC.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_DISC.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_DISC.TabIndex = 2055
        Me.BUILD_STATS_DISC.Text = "Discontinued Modules Installed:"
        Me.BUILD_STATS_DISC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_DISC.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_DISC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_DCMODS_BM
        '
        Me.MetroSetLabel_DCMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_DCMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_DCMODS_BM.Location = New System.Drawing.Point(286, 409)
        Me.MetroSetLabel_DCMODS_BM.Name = "MetroSetLabel_DCMODS_BM"
        Me.MetroSetLabel_DCMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_DCMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DCMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DCMODS_BM.TabIndex = 2056
        Me.MetroSetLabel_DCMODS_BM.Text = "0"
        Me.MetroSetLabel_DCMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_DCMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DCMODS_BM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_FCMACMODS_PER
        '
        Me.MetroSetLabel_FCMACMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_FCMACMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FCMACMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_FCMACMODS_PER.Location = New System.Drawing.Point(339, 319)
        Me.MetroSetLabel_FCMACMODS_PER.Name = "MetroSetLabel_FCMACMODS_PER"
        Me.MetroSetLabel_FCMACMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_FCMACMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_FCMACMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_FCMACMODS_PER.TabIndex = 2054
        Me.MetroSetLabel_FCMACMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_FCMACMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FCMACMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_FCMACMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_THMODS_PER
        '
        Me.MetroSetLabel_THMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_THMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_THMODS_PER.Location = New System.Drawing.Point(339, 391)
        Me.MetroSetLabel_THMODS_PER.Name = "MetroSetLabel_THMODS_PER"
        Me.MetroSetLabel_THMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_THMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_THMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_THMODS_PER.TabIndex = 2053
        Me.MetroSetLabel_THMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_THMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_THMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APMODS_PER
        '
        Me.MetroSetLabel_APMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_APMODS_PER.Location = New System.Drawing.Point(339, 373)
        Me.MetroSetLabel_APMODS_PER.Name = "MetroSetLabel_APMODS_PER"
        Me.MetroSetLabel_APMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_APMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APMODS_PER.TabIndex = 2052
        Me.MetroSetLabel_APMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_APMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TRMODS_PER
        '
        Me.MetroSetLabel_TRMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_TRMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_TRMODS_PER.Location = New System.Drawing.Point(339, 355)
        Me.MetroSetLabel_TRMODS_PER.Name = "MetroSetLabel_TRMODS_PER"
        Me.MetroSetLabel_TRMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_TRMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TRMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TRMODS_PER.TabIndex = 2051
        Me.MetroSetLabel_TRMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_TRMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TRMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CPMODS_PER
        '
        Me.MetroSetLabel_CPMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CPMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_CPMODS_PER.Location = New System.Drawing.Point(339, 337)
        Me.MetroSetLabel_CPMODS_PER.Name = "MetroSetLabel_CPMODS_PER"
        Me.MetroSetLabel_CPMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_CPMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CPMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CPMODS_PER.TabIndex = 2050
        Me.MetroSetLabel_CPMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_CPMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CPMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_RWMODS_PER
        '
        Me.MetroSetLabel_RWMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_RWMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_RWMODS_PER.Location = New System.Drawing.Point(339, 301)
        Me.MetroSetLabel_RWMODS_PER.Name = "MetroSetLabel_RWMODS_PER"
        Me.MetroSetLabel_RWMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_RWMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_RWMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_RWMODS_PER.TabIndex = 2049
        Me.MetroSetLabel_RWMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_RWMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_RWMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_WBMODS_PER
        '
        Me.MetroSetLabel_WBMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_WBMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_WBMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_WBMODS_PER.Location = New System.Drawing.Point(339, 283)
        Me.MetroSetLabel_WBMODS_PER.Name = "MetroSetLabel_WBMODS_PER"
        Me.MetroSetLabel_WBMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_WBMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_WBMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_WBMODS_PER.TabIndex = 2048
        Me.MetroSetLabel_WBMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_WBMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_WBMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_WBMODS_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_JTMODS_PER
        '
        Me.MetroSetLabel_JTMODS_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_JTMODS_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS_PER.IsDerivedStyle = True
        Me.MetroSetLabel_JTMODS_PER.Location = New System.Drawing.Point(339, 265)
        Me.MetroSetLabel_JTMODS_PER.Name = "MetroSetLabel_JTMODS_PER"
        Me.MetroSetLabel_JTMODS_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_JTMODS_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_JTMODS_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_JTMODS_PER.TabIndex = 2047
        Me.MetroSetLabel_JTMODS_PER.Text = "0.00%"
        Me.MetroSetLabel_JTMODS_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_JTMODS_PER.ThemeName = "MetroLight"
        '
        'BUILD_STATS_PROP
        '
        Me.BUILD_STATS_PROP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_PROP.IsDerivedStyle = True
        Me.BUILD_STATS_PROP.Location = New System.Drawing.Point(12, 283)
        Me.BUILD_STATS_PROP.Name = "BUILD_STATS_PROP"
        Me.BUILD_STATS_PROP.Size = New System.Drawing.Size(272, 18)
        Me.BUILD_STATS_PROP.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_PROP.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_PROP.TabIndex = 2045
        Me.BUILD_STATS_PROP.Text = "DCS Propeller Aircraft Modules Installed:"
        Me.BUILD_STATS_PROP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_PROP.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_PROP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_PRMODS_BM
        '
        Me.MetroSetLabel_PRMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_PRMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PRMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_PRMODS_BM.Location = New System.Drawing.Point(286, 283)
        Me.MetroSetLabel_PRMODS_BM.Name = "MetroSetLabel_PRMODS_BM"
        Me.MetroSetLabel_PRMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_PRMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_PRMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_PRMODS_BM.TabIndex = 2046
        Me.MetroSetLabel_PRMODS_BM.Text = "0"
        Me.MetroSetLabel_PRMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_PRMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_PRMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_TOTL
        '
        Me.BUILD_STATS_TOTL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_TOTL.IsDerivedStyle = True
        Me.BUILD_STATS_TOTL.Location = New System.Drawing.Point(76, 463)
        Me.BUILD_STATS_TOTL.Name = "BUILD_STATS_TOTL"
        Me.BUILD_STATS_TOTL.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_TOTL.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_TOTL.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_TOTL.TabIndex = 2043
        Me.BUILD_STATS_TOTL.Text = "Total Modules Installed:"
        Me.BUILD_STATS_TOTL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_TOTL.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_TOTL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TOTMODS_BM
        '
        Me.MetroSetLabel_TOTMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_TOTMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TOTMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_TOTMODS_BM.Location = New System.Drawing.Point(286, 462)
        Me.MetroSetLabel_TOTMODS_BM.Name = "MetroSetLabel_TOTMODS_BM"
        Me.MetroSetLabel_TOTMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_TOTMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TOTMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TOTMODS_BM.TabIndex = 2044
        Me.MetroSetLabel_TOTMODS_BM.Text = "0"
        Me.MetroSetLabel_TOTMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TOTMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TOTMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_FCMC
        '
        Me.BUILD_STATS_FCMC.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_FCMC.IsDerivedStyle = True
        Me.BUILD_STATS_FCMC.Location = New System.Drawing.Point(4, 319)
        Me.BUILD_STATS_FCMC.Name = "BUILD_STATS_FCMC"
        Me.BUILD_STATS_FCMC.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_STATS_FCMC.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_FCMC.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_FCMC.TabIndex = 2041
        Me.BUILD_STATS_FCMC.Text = "FC3 / MAC Aircraft Modules Installed:"
        Me.BUILD_STATS_FCMC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_FCMC.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_FCMC.ThemeName = "MetroLight"
        '
        'MetroSetLabel_FCMACMODS_BM
        '
        Me.MetroSetLabel_FCMACMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_FCMACMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FCMACMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_FCMACMODS_BM.Location = New System.Drawing.Point(286, 319)
        Me.MetroSetLabel_FCMACMODS_BM.Name = "MetroSetLabel_FCMACMODS_BM"
        Me.MetroSetLabel_FCMACMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_FCMACMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_FCMACMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_FCMACMODS_BM.TabIndex = 2042
        Me.MetroSetLabel_FCMACMODS_BM.Text = "0"
        Me.MetroSetLabel_FCMACMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_FCMACMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_FCMACMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_TECH
        '
        Me.BUILD_STATS_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_TECH.IsDerivedStyle = True
        Me.BUILD_STATS_TECH.Location = New System.Drawing.Point(76, 391)
        Me.BUILD_STATS_TECH.Name = "BUILD_STATS_TECH"
        Me.BUILD_STATS_TECH.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_TECH.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_TECH.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_TECH.TabIndex = 2039
        Me.BUILD_STATS_TECH.Text = "Technology Modules Installed:"
        Me.BUILD_STATS_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_TECH.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_THMODS_BM
        '
        Me.MetroSetLabel_THMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_THMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_THMODS_BM.Location = New System.Drawing.Point(286, 391)
        Me.MetroSetLabel_THMODS_BM.Name = "MetroSetLabel_THMODS_BM"
        Me.MetroSetLabel_THMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_THMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_THMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_THMODS_BM.TabIndex = 2040
        Me.MetroSetLabel_THMODS_BM.Text = "0"
        Me.MetroSetLabel_THMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_THMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_THMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_ATPK
        '
        Me.BUILD_STATS_ATPK.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_ATPK.IsDerivedStyle = True
        Me.BUILD_STATS_ATPK.Location = New System.Drawing.Point(89, 373)
        Me.BUILD_STATS_ATPK.Name = "BUILD_STATS_ATPK"
        Me.BUILD_STATS_ATPK.Size = New System.Drawing.Size(195, 18)
        Me.BUILD_STATS_ATPK.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_ATPK.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_ATPK.TabIndex = 2037
        Me.BUILD_STATS_ATPK.Text = "Asset Pack Modules Installed:"
        Me.BUILD_STATS_ATPK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_ATPK.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_ATPK.ThemeName = "MetroLight"
        '
        'MetroSetLabel_APMODS_BM
        '
        Me.MetroSetLabel_APMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_APMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_APMODS_BM.Location = New System.Drawing.Point(286, 373)
        Me.MetroSetLabel_APMODS_BM.Name = "MetroSetLabel_APMODS_BM"
        Me.MetroSetLabel_APMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_APMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_APMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_APMODS_BM.TabIndex = 2038
        Me.MetroSetLabel_APMODS_BM.Text = "0"
        Me.MetroSetLabel_APMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_APMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_APMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_TRRN
        '
        Me.BUILD_STATS_TRRN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_TRRN.IsDerivedStyle = True
        Me.BUILD_STATS_TRRN.Location = New System.Drawing.Point(76, 355)
        Me.BUILD_STATS_TRRN.Name = "BUILD_STATS_TRRN"
        Me.BUILD_STATS_TRRN.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_TRRN.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_TRRN.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_TRRN.TabIndex = 2035
        Me.BUILD_STATS_TRRN.Text = "Theater Modules Installed:"
        Me.BUILD_STATS_TRRN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_TRRN.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_TRRN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_TRMODS_BM
        '
        Me.MetroSetLabel_TRMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_TRMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_TRMODS_BM.Location = New System.Drawing.Point(286, 355)
        Me.MetroSetLabel_TRMODS_BM.Name = "MetroSetLabel_TRMODS_BM"
        Me.MetroSetLabel_TRMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_TRMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_TRMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_TRMODS_BM.TabIndex = 2036
        Me.MetroSetLabel_TRMODS_BM.Text = "0"
        Me.MetroSetLabel_TRMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_TRMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_TRMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_CAMP
        '
        Me.BUILD_STATS_CAMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_CAMP.IsDerivedStyle = True
        Me.BUILD_STATS_CAMP.Location = New System.Drawing.Point(76, 337)
        Me.BUILD_STATS_CAMP.Name = "BUILD_STATS_CAMP"
        Me.BUILD_STATS_CAMP.Size = New System.Drawing.Size(208, 18)
        Me.BUILD_STATS_CAMP.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_CAMP.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_CAMP.TabIndex = 2033
        Me.BUILD_STATS_CAMP.Text = "Campaign Modules Installed:"
        Me.BUILD_STATS_CAMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_CAMP.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_CAMP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_CPMODS_BM
        '
        Me.MetroSetLabel_CPMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_CPMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_CPMODS_BM.Location = New System.Drawing.Point(286, 337)
        Me.MetroSetLabel_CPMODS_BM.Name = "MetroSetLabel_CPMODS_BM"
        Me.MetroSetLabel_CPMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_CPMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_CPMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_CPMODS_BM.TabIndex = 2034
        Me.MetroSetLabel_CPMODS_BM.Text = "0"
        Me.MetroSetLabel_CPMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_CPMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_CPMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_HELO
        '
        Me.BUILD_STATS_HELO.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_HELO.IsDerivedStyle = True
        Me.BUILD_STATS_HELO.Location = New System.Drawing.Point(4, 301)
        Me.BUILD_STATS_HELO.Name = "BUILD_STATS_HELO"
        Me.BUILD_STATS_HELO.Size = New System.Drawing.Size(280, 18)
        Me.BUILD_STATS_HELO.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_HELO.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_HELO.TabIndex = 2031
        Me.BUILD_STATS_HELO.Text = "DCS Rotary Wing Aircraft Modules Installed:"
        Me.BUILD_STATS_HELO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_HELO.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_HELO.ThemeName = "MetroLight"
        '
        'MetroSetLabel_RWMODS_BM
        '
        Me.MetroSetLabel_RWMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_RWMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_RWMODS_BM.Location = New System.Drawing.Point(286, 301)
        Me.MetroSetLabel_RWMODS_BM.Name = "MetroSetLabel_RWMODS_BM"
        Me.MetroSetLabel_RWMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_RWMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_RWMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_RWMODS_BM.TabIndex = 2032
        Me.MetroSetLabel_RWMODS_BM.Text = "0"
        Me.MetroSetLabel_RWMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_RWMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_RWMODS_BM.ThemeName = "MetroLight"
        '
        'BUILD_STATS_JETS
        '
        Me.BUILD_STATS_JETS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BUILD_STATS_JETS.IsDerivedStyle = True
        Me.BUILD_STATS_JETS.Location = New System.Drawing.Point(12, 265)
        Me.BUILD_STATS_JETS.Name = "BUILD_STATS_JETS"
        Me.BUILD_STATS_JETS.Size = New System.Drawing.Size(272, 18)
        Me.BUILD_STATS_JETS.Style = MetroSet_UI.Enums.Style.Light
        Me.BUILD_STATS_JETS.StyleManager = Me.StyleManager1
        Me.BUILD_STATS_JETS.TabIndex = 2029
        Me.BUILD_STATS_JETS.Text = "DCS Jet Aircraft Modules Installed:"
        Me.BUILD_STATS_JETS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BUILD_STATS_JETS.ThemeAuthor = "Narwin"
        Me.BUILD_STATS_JETS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_JTMODS_BM
        '
        Me.MetroSetLabel_JTMODS_BM.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_JTMODS_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS_BM.IsDerivedStyle = True
        Me.MetroSetLabel_JTMODS_BM.Location = New System.Drawing.Point(286, 265)
        Me.MetroSetLabel_JTMODS_BM.Name = "MetroSetLabel_JTMODS_BM"
        Me.MetroSetLabel_JTMODS_BM.Size = New System.Drawing.Size(39, 18)
        Me.MetroSetLabel_JTMODS_BM.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_JTMODS_BM.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_JTMODS_BM.TabIndex = 2030
        Me.MetroSetLabel_JTMODS_BM.Text = "0"
        Me.MetroSetLabel_JTMODS_BM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JTMODS_BM.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_JTMODS_BM.ThemeName = "MetroLight"
        '
        'MetroSetLabel_JT_SIZE
        '
        Me.MetroSetLabel_JT_SIZE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_JT_SIZE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JT_SIZE.IsDerivedStyle = True
        Me.MetroSetLabel_JT_SIZE.Location = New System.Drawing.Point(396, 265)
        Me.MetroSetLabel_JT_SIZE.Name = "MetroSetLabel_JT_SIZE"
        Me.MetroSetLabel_JT_SIZE.Size = New System.Drawing.Size(70, 18)
        Me.MetroSetLabel_JT_SIZE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_JT_SIZE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_JT_SIZE.TabIndex = 2058
        Me.MetroSetLabel_JT_SIZE.Text = "0.00 GB"
        Me.MetroSetLabel_JT_SIZE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_JT_SIZE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_JT_SIZE.ThemeName = "MetroLight"
        '
        'Button_MANAGE
        '
        Me.Button_MANAGE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_MANAGE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_MANAGE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_MANAGE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_MANAGE.ForeColor = System.Drawing.Color.Black
        Me.Button_MANAGE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_MANAGE.Location = New System.Drawing.Point(152, 23)
        Me.Button_MANAGE.Name = "Button_MANAGE"
        Me.Button_MANAGE.Size = New System.Drawing.Size(140, 24)
        Me.Button_MANAGE.TabIndex = 2028
        Me.Button_MANAGE.Text = "Manage Modules"
        Me.Button_MANAGE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_MANAGE, "Manage Modules")
        Me.Button_MANAGE.UseCompatibleTextRendering = True
        Me.Button_MANAGE.UseVisualStyleBackColor = True
        '
        'Button_SCAN_DETAILS
        '
        Me.Button_SCAN_DETAILS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SCAN_DETAILS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_SCAN_DETAILS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SCAN_DETAILS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Button_SCAN_DETAILS.ForeColor = System.Drawing.Color.Black
        Me.Button_SCAN_DETAILS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_SCAN_DETAILS.Location = New System.Drawing.Point(7, 23)
        Me.Button_SCAN_DETAILS.Name = "Button_SCAN_DETAILS"
        Me.Button_SCAN_DETAILS.Size = New System.Drawing.Size(140, 24)
        Me.Button_SCAN_DETAILS.TabIndex = 2027
        Me.Button_SCAN_DETAILS.Text = "Scan / Calculate"
        Me.Button_SCAN_DETAILS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button_SCAN_DETAILS, "Scans the Sim Folder, Process May Take a Few Moments.")
        Me.Button_SCAN_DETAILS.UseCompatibleTextRendering = True
        Me.Button_SCAN_DETAILS.UseVisualStyleBackColor = True
        '
        'MetroSetLabel_SCAN_STATUS
        '
        Me.MetroSetLabel_SCAN_STATUS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_SCAN_STATUS.IsDerivedStyle = True
        Me.MetroSetLabel_SCAN_STATUS.Location = New System.Drawing.Point(7, 50)
        Me.MetroSetLabel_SCAN_STATUS.Name = "MetroSetLabel_SCAN_STATUS"
        Me.MetroSetLabel_SCAN_STATUS.Size = New System.Drawing.Size(474, 18)
        Me.MetroSetLabel_SCAN_STATUS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_SCAN_STATUS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_SCAN_STATUS.TabIndex = 2026
        Me.MetroSetLabel_SCAN_STATUS.Text = "Status:"
        Me.MetroSetLabel_SCAN_STATUS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_SCAN_STATUS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_SCAN_STATUS.ThemeName = "MetroLight"
        Me.MetroSetLabel_SCAN_STATUS.Visible = False
        '
        'MetroSetDivider_BUILD_MANAGEMENT_001
        '
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.IsDerivedStyle = True
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Location = New System.Drawing.Point(265, 75)
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Name = "MetroSetDivider_BUILD_MANAGEMENT_001"
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Orientation = MetroSet_UI.Enums.DividerStyle.Vertical
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Size = New System.Drawing.Size(4, 120)
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.StyleManager = Me.StyleManager1
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.TabIndex = 2025
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.TabStop = False
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Text = "MetroSetDivider7"
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.ThemeAuthor = "Narwin"
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.ThemeName = "MetroLight"
        Me.MetroSetDivider_BUILD_MANAGEMENT_001.Thickness = 1
        '
        'MetroSetLabel_DCS_INSTALL_STATS
        '
        Me.MetroSetLabel_DCS_INSTALL_STATS.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Underline)
        Me.MetroSetLabel_DCS_INSTALL_STATS.IsDerivedStyle = True
        Me.MetroSetLabel_DCS_INSTALL_STATS.Location = New System.Drawing.Point(0, 0)
        Me.MetroSetLabel_DCS_INSTALL_STATS.Name = "MetroSetLabel_DCS_INSTALL_STATS"
        Me.MetroSetLabel_DCS_INSTALL_STATS.Size = New System.Drawing.Size(230, 18)
        Me.MetroSetLabel_DCS_INSTALL_STATS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_DCS_INSTALL_STATS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_DCS_INSTALL_STATS.TabIndex = 2024
        Me.MetroSetLabel_DCS_INSTALL_STATS.Text = "Simulator / Core Install Statistics:"
        Me.MetroSetLabel_DCS_INSTALL_STATS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroSetLabel_DCS_INSTALL_STATS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_DCS_INSTALL_STATS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_TERRAINSHADERS
        '
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Location = New System.Drawing.Point(17, 71)
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Name = "MetroSetLabel_BUILD_TERRAINSHADERS"
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Size = New System.Drawing.Size(166, 18)
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.TabIndex = 2022
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.Text = "Terrain Shader Cache:"
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_TERRAINSHADERS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TRNSHDR
        '
        Me.MetroSetLabel_STATS_TRNSHDR.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TRNSHDR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TRNSHDR.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TRNSHDR.Location = New System.Drawing.Point(167, 71)
        Me.MetroSetLabel_STATS_TRNSHDR.Name = "MetroSetLabel_STATS_TRNSHDR"
        Me.MetroSetLabel_STATS_TRNSHDR.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_TRNSHDR.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TRNSHDR.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TRNSHDR.TabIndex = 2023
        Me.MetroSetLabel_STATS_TRNSHDR.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_TRNSHDR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TRNSHDR.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TRNSHDR.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_CORE_PER
        '
        Me.MetroSetLabel_STATS_CORE_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_CORE_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CORE_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_CORE_PER.Location = New System.Drawing.Point(277, 87)
        Me.MetroSetLabel_STATS_CORE_PER.Name = "MetroSetLabel_STATS_CORE_PER"
        Me.MetroSetLabel_STATS_CORE_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_CORE_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_CORE_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_CORE_PER.TabIndex = 2021
        Me.MetroSetLabel_STATS_CORE_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_CORE_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CORE_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_CORE_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_COREFILES
        '
        Me.MetroSetLabel_BUILD_COREFILES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_COREFILES.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_COREFILES.Location = New System.Drawing.Point(62, 87)
        Me.MetroSetLabel_BUILD_COREFILES.Name = "MetroSetLabel_BUILD_COREFILES"
        Me.MetroSetLabel_BUILD_COREFILES.Size = New System.Drawing.Size(121, 18)
        Me.MetroSetLabel_BUILD_COREFILES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_COREFILES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_COREFILES.TabIndex = 2019
        Me.MetroSetLabel_BUILD_COREFILES.Text = "Core Files:"
        Me.MetroSetLabel_BUILD_COREFILES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_COREFILES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_COREFILES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_CORE
        '
        Me.MetroSetLabel_STATS_CORE.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_CORE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CORE.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_CORE.Location = New System.Drawing.Point(167, 87)
        Me.MetroSetLabel_STATS_CORE.Name = "MetroSetLabel_STATS_CORE"
        Me.MetroSetLabel_STATS_CORE.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_CORE.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_CORE.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_CORE.TabIndex = 2020
        Me.MetroSetLabel_STATS_CORE.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_CORE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CORE.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_CORE.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_CAMP_PER
        '
        Me.MetroSetLabel_STATS_CAMP_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_CAMP_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CAMP_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_CAMP_PER.Location = New System.Drawing.Point(277, 178)
        Me.MetroSetLabel_STATS_CAMP_PER.Name = "MetroSetLabel_STATS_CAMP_PER"
        Me.MetroSetLabel_STATS_CAMP_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_CAMP_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_CAMP_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_CAMP_PER.TabIndex = 2018
        Me.MetroSetLabel_STATS_CAMP_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_CAMP_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CAMP_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_CAMP_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TECH_PER
        '
        Me.MetroSetLabel_STATS_TECH_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TECH_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TECH_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TECH_PER.Location = New System.Drawing.Point(277, 160)
        Me.MetroSetLabel_STATS_TECH_PER.Name = "MetroSetLabel_STATS_TECH_PER"
        Me.MetroSetLabel_STATS_TECH_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_TECH_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TECH_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TECH_PER.TabIndex = 2017
        Me.MetroSetLabel_STATS_TECH_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_TECH_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TECH_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TECH_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TERRAIN_PER
        '
        Me.MetroSetLabel_STATS_TERRAIN_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TERRAIN_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TERRAIN_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TERRAIN_PER.Location = New System.Drawing.Point(277, 142)
        Me.MetroSetLabel_STATS_TERRAIN_PER.Name = "MetroSetLabel_STATS_TERRAIN_PER"
        Me.MetroSetLabel_STATS_TERRAIN_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_TERRAIN_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TERRAIN_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TERRAIN_PER.TabIndex = 2016
        Me.MetroSetLabel_STATS_TERRAIN_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_TERRAIN_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TERRAIN_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TERRAIN_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_AIRC_PER
        '
        Me.MetroSetLabel_STATS_AIRC_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_AIRC_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_AIRC_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_AIRC_PER.Location = New System.Drawing.Point(277, 124)
        Me.MetroSetLabel_STATS_AIRC_PER.Name = "MetroSetLabel_STATS_AIRC_PER"
        Me.MetroSetLabel_STATS_AIRC_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_AIRC_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_AIRC_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_AIRC_PER.TabIndex = 2015
        Me.MetroSetLabel_STATS_AIRC_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_AIRC_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_AIRC_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_AIRC_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TOTAL_PER
        '
        Me.MetroSetLabel_STATS_TOTAL_PER.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TOTAL_PER.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TOTAL_PER.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TOTAL_PER.Location = New System.Drawing.Point(277, 103)
        Me.MetroSetLabel_STATS_TOTAL_PER.Name = "MetroSetLabel_STATS_TOTAL_PER"
        Me.MetroSetLabel_STATS_TOTAL_PER.Size = New System.Drawing.Size(53, 18)
        Me.MetroSetLabel_STATS_TOTAL_PER.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TOTAL_PER.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TOTAL_PER.TabIndex = 2014
        Me.MetroSetLabel_STATS_TOTAL_PER.Text = "0.00%"
        Me.MetroSetLabel_STATS_TOTAL_PER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TOTAL_PER.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TOTAL_PER.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_CAMPAIGN
        '
        Me.MetroSetLabel_BUILD_CAMPAIGN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_CAMPAIGN.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_CAMPAIGN.Location = New System.Drawing.Point(51, 178)
        Me.MetroSetLabel_BUILD_CAMPAIGN.Name = "MetroSetLabel_BUILD_CAMPAIGN"
        Me.MetroSetLabel_BUILD_CAMPAIGN.Size = New System.Drawing.Size(131, 18)
        Me.MetroSetLabel_BUILD_CAMPAIGN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_CAMPAIGN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_CAMPAIGN.TabIndex = 2012
        Me.MetroSetLabel_BUILD_CAMPAIGN.Text = "Campaign Modules:"
        Me.MetroSetLabel_BUILD_CAMPAIGN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_CAMPAIGN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_CAMPAIGN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_TECH
        '
        Me.MetroSetLabel_BUILD_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_TECH.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_TECH.Location = New System.Drawing.Point(23, 160)
        Me.MetroSetLabel_BUILD_TECH.Name = "MetroSetLabel_BUILD_TECH"
        Me.MetroSetLabel_BUILD_TECH.Size = New System.Drawing.Size(159, 18)
        Me.MetroSetLabel_BUILD_TECH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_TECH.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_TECH.TabIndex = 2010
        Me.MetroSetLabel_BUILD_TECH.Text = "Technology Modules:"
        Me.MetroSetLabel_BUILD_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_TECH.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_TERRAINS
        '
        Me.MetroSetLabel_BUILD_TERRAINS.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_TERRAINS.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_TERRAINS.Location = New System.Drawing.Point(16, 142)
        Me.MetroSetLabel_BUILD_TERRAINS.Name = "MetroSetLabel_BUILD_TERRAINS"
        Me.MetroSetLabel_BUILD_TERRAINS.Size = New System.Drawing.Size(166, 18)
        Me.MetroSetLabel_BUILD_TERRAINS.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_TERRAINS.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_TERRAINS.TabIndex = 2008
        Me.MetroSetLabel_BUILD_TERRAINS.Text = "Terrain Modules:"
        Me.MetroSetLabel_BUILD_TERRAINS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_TERRAINS.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_TERRAINS.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_AIRCRAFT
        '
        Me.MetroSetLabel_BUILD_AIRCRAFT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_AIRCRAFT.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_AIRCRAFT.Location = New System.Drawing.Point(22, 124)
        Me.MetroSetLabel_BUILD_AIRCRAFT.Name = "MetroSetLabel_BUILD_AIRCRAFT"
        Me.MetroSetLabel_BUILD_AIRCRAFT.Size = New System.Drawing.Size(163, 18)
        Me.MetroSetLabel_BUILD_AIRCRAFT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_AIRCRAFT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_AIRCRAFT.TabIndex = 2006
        Me.MetroSetLabel_BUILD_AIRCRAFT.Text = "Aircraft Modules: "
        Me.MetroSetLabel_BUILD_AIRCRAFT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_AIRCRAFT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_AIRCRAFT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_TOTALMODULES
        '
        Me.MetroSetLabel_BUILD_TOTALMODULES.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_TOTALMODULES.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_TOTALMODULES.Location = New System.Drawing.Point(62, 103)
        Me.MetroSetLabel_BUILD_TOTALMODULES.Name = "MetroSetLabel_BUILD_TOTALMODULES"
        Me.MetroSetLabel_BUILD_TOTALMODULES.Size = New System.Drawing.Size(121, 18)
        Me.MetroSetLabel_BUILD_TOTALMODULES.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_TOTALMODULES.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_TOTALMODULES.TabIndex = 2004
        Me.MetroSetLabel_BUILD_TOTALMODULES.Text = "Total Modules:"
        Me.MetroSetLabel_BUILD_TOTALMODULES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_TOTALMODULES.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_TOTALMODULES.ThemeName = "MetroLight"
        '
        'MetroSetLabel_BUILD_TOTAL
        '
        Me.MetroSetLabel_BUILD_TOTAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_BUILD_TOTAL.IsDerivedStyle = True
        Me.MetroSetLabel_BUILD_TOTAL.Location = New System.Drawing.Point(17, 200)
        Me.MetroSetLabel_BUILD_TOTAL.Name = "MetroSetLabel_BUILD_TOTAL"
        Me.MetroSetLabel_BUILD_TOTAL.Size = New System.Drawing.Size(166, 18)
        Me.MetroSetLabel_BUILD_TOTAL.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_BUILD_TOTAL.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_BUILD_TOTAL.TabIndex = 2002
        Me.MetroSetLabel_BUILD_TOTAL.Text = "Current DCS Total Install:"
        Me.MetroSetLabel_BUILD_TOTAL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_BUILD_TOTAL.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_BUILD_TOTAL.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_CAMP
        '
        Me.MetroSetLabel_STATS_CAMP.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_CAMP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CAMP.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_CAMP.Location = New System.Drawing.Point(167, 178)
        Me.MetroSetLabel_STATS_CAMP.Name = "MetroSetLabel_STATS_CAMP"
        Me.MetroSetLabel_STATS_CAMP.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_CAMP.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_CAMP.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_CAMP.TabIndex = 2013
        Me.MetroSetLabel_STATS_CAMP.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_CAMP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_CAMP.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_CAMP.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TECH
        '
        Me.MetroSetLabel_STATS_TECH.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TECH.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TECH.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TECH.Location = New System.Drawing.Point(167, 160)
        Me.MetroSetLabel_STATS_TECH.Name = "MetroSetLabel_STATS_TECH"
        Me.MetroSetLabel_STATS_TECH.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_TECH.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TECH.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TECH.TabIndex = 2011
        Me.MetroSetLabel_STATS_TECH.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_TECH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TECH.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TECH.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TERRAIN
        '
        Me.MetroSetLabel_STATS_TERRAIN.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TERRAIN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TERRAIN.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TERRAIN.Location = New System.Drawing.Point(167, 142)
        Me.MetroSetLabel_STATS_TERRAIN.Name = "MetroSetLabel_STATS_TERRAIN"
        Me.MetroSetLabel_STATS_TERRAIN.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_TERRAIN.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TERRAIN.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TERRAIN.TabIndex = 2009
        Me.MetroSetLabel_STATS_TERRAIN.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_TERRAIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TERRAIN.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TERRAIN.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_AIRCRAFT
        '
        Me.MetroSetLabel_STATS_AIRCRAFT.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_AIRCRAFT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_AIRCRAFT.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_AIRCRAFT.Location = New System.Drawing.Point(167, 125)
        Me.MetroSetLabel_STATS_AIRCRAFT.Name = "MetroSetLabel_STATS_AIRCRAFT"
        Me.MetroSetLabel_STATS_AIRCRAFT.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_AIRCRAFT.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_AIRCRAFT.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_AIRCRAFT.TabIndex = 2007
        Me.MetroSetLabel_STATS_AIRCRAFT.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_AIRCRAFT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_AIRCRAFT.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_AIRCRAFT.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_TOT_MOD
        '
        Me.MetroSetLabel_STATS_TOT_MOD.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_TOT_MOD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TOT_MOD.IsDerivedStyle = True
        Me.MetroSetLabel_STATS_TOT_MOD.Location = New System.Drawing.Point(167, 103)
        Me.MetroSetLabel_STATS_TOT_MOD.Name = "MetroSetLabel_STATS_TOT_MOD"
        Me.MetroSetLabel_STATS_TOT_MOD.Size = New System.Drawing.Size(95, 18)
        Me.MetroSetLabel_STATS_TOT_MOD.Style = MetroSet_UI.Enums.Style.Light
        Me.MetroSetLabel_STATS_TOT_MOD.StyleManager = Me.StyleManager1
        Me.MetroSetLabel_STATS_TOT_MOD.TabIndex = 2005
        Me.MetroSetLabel_STATS_TOT_MOD.Text = "0.00 GB"
        Me.MetroSetLabel_STATS_TOT_MOD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_TOT_MOD.ThemeAuthor = "Narwin"
        Me.MetroSetLabel_STATS_TOT_MOD.ThemeName = "MetroLight"
        '
        'MetroSetLabel_STATS_DCSTOTAL
        '
        Me.MetroSetLabel_STATS_DCSTOTAL.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MetroSetLabel_STATS_DCSTOTAL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroSetLabel_STATS_DCSTOTAL.IsDerivedStyle = True

    End Sub


End Class
