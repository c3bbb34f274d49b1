<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FORM_SPLASH
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FORM_SPLASH))
        SPLASH_APP_COPYRIGHT_LABEL = New Label()
        SPLASH_LOADING_LABEL = New Label()
        SPLASH_PROGRESS_BAR = New ProgressBar()
        SPLASH_DISCLAIMER_LABEL = New Label()
        SuspendLayout()
        ' 
        ' SPLASH_APP_COPYRIGHT_LABEL
        ' 
        SPLASH_APP_COPYRIGHT_LABEL.BackColor = Color.Transparent
        SPLASH_APP_COPYRIGHT_LABEL.Font = New Font("Segoe UI", 10.75F)
        SPLASH_APP_COPYRIGHT_LABEL.ForeColor = Color.Black
        SPLASH_APP_COPYRIGHT_LABEL.Location = New Point(497, 378)
        SPLASH_APP_COPYRIGHT_LABEL.Margin = New Padding(0)
        SPLASH_APP_COPYRIGHT_LABEL.Name = "SPLASH_APP_COPYRIGHT_LABEL"
        SPLASH_APP_COPYRIGHT_LABEL.Size = New Size(305, 16)
        SPLASH_APP_COPYRIGHT_LABEL.TabIndex = 2
        SPLASH_APP_COPYRIGHT_LABEL.Text = "VERSION: X.X.X.XX ( BUILD : XX.XX.XXXX )" & vbCrLf & vbCrLf
        SPLASH_APP_COPYRIGHT_LABEL.TextAlign = ContentAlignment.TopCenter
        ' 
        ' SPLASH_LOADING_LABEL
        ' 
        SPLASH_LOADING_LABEL.BackColor = Color.Transparent
        SPLASH_LOADING_LABEL.Font = New Font("Segoe UI", 10.75F)
        SPLASH_LOADING_LABEL.ForeColor = Color.Black
        SPLASH_LOADING_LABEL.Location = New Point(6, 378)
        SPLASH_LOADING_LABEL.Margin = New Padding(0)
        SPLASH_LOADING_LABEL.Name = "SPLASH_LOADING_LABEL"
        SPLASH_LOADING_LABEL.Size = New Size(464, 16)
        SPLASH_LOADING_LABEL.TabIndex = 3
        SPLASH_LOADING_LABEL.Text = "INITIALIZING APP..."
        ' 
        ' SPLASH_PROGRESS_BAR
        ' 
        SPLASH_PROGRESS_BAR.BackColor = Color.FromArgb(CByte(35), CByte(61), CByte(97))
        SPLASH_PROGRESS_BAR.ForeColor = Color.FromArgb(CByte(255), CByte(194), CByte(14))
        SPLASH_PROGRESS_BAR.Location = New Point(4, 372)
        SPLASH_PROGRESS_BAR.Name = "SPLASH_PROGRESS_BAR"
        SPLASH_PROGRESS_BAR.Size = New Size(500, 7)
        SPLASH_PROGRESS_BAR.Step = 1
        SPLASH_PROGRESS_BAR.Style = ProgressBarStyle.Continuous
        SPLASH_PROGRESS_BAR.TabIndex = 4
        ' 
        ' SPLASH_DISCLAIMER_LABEL
        ' 
        SPLASH_DISCLAIMER_LABEL.BackColor = Color.Transparent
        SPLASH_DISCLAIMER_LABEL.Font = New Font("Segoe UI", 10.75F)
        SPLASH_DISCLAIMER_LABEL.ForeColor = Color.Black
        SPLASH_DISCLAIMER_LABEL.Location = New Point(9, 1)
        SPLASH_DISCLAIMER_LABEL.Margin = New Padding(0)
        SPLASH_DISCLAIMER_LABEL.Name = "SPLASH_DISCLAIMER_LABEL"
        SPLASH_DISCLAIMER_LABEL.Size = New Size(782, 16)
        SPLASH_DISCLAIMER_LABEL.TabIndex = 5
        SPLASH_DISCLAIMER_LABEL.Text = "* APPLICATION IS NOT AFFILIATED WITH EAGLE DYNAMICS. *"
        ' 
        ' FORM_SPLASH
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        BackgroundImage = My.Resources.Resources.SPLASH_BACKGROUND_2023_001
        BackgroundImageLayout = ImageLayout.None
        ClientSize = New Size(800, 400)
        ControlBox = False
        Controls.Add(SPLASH_DISCLAIMER_LABEL)
        Controls.Add(SPLASH_PROGRESS_BAR)
        Controls.Add(SPLASH_LOADING_LABEL)
        Controls.Add(SPLASH_APP_COPYRIGHT_LABEL)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "FORM_SPLASH"
        StartPosition = FormStartPosition.CenterScreen
        ResumeLayout(False)
    End Sub

    Friend WithEvents SPLASH_APP_COPYRIGHT_LABEL As Label
    Friend WithEvents SPLASH_LOADING_LABEL As Label
    Friend WithEvents SPLASH_PROGRESS_BAR As ProgressBar
    Friend WithEvents SPLASH_DISCLAIMER_LABEL As Label
End Class
