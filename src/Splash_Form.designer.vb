<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Splash_Form
    Inherits System.Windows.Forms.Form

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Splash_Form))
        Me.Label_APP_COPYRIGHT = New System.Windows.Forms.Label()
        Me.Label_SPLASH_LOADING = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_APP_COPYRIGHT
        '
        Me.Label_APP_COPYRIGHT.BackColor = System.Drawing.Color.Transparent
        Me.Label_APP_COPYRIGHT.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label_APP_COPYRIGHT.ForeColor = System.Drawing.Color.Black
        Me.Label_APP_COPYRIGHT.Location = New System.Drawing.Point(497, 378)
        Me.Label_APP_COPYRIGHT.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_APP_COPYRIGHT.Name = "Label_APP_COPYRIGHT"
        Me.Label_APP_COPYRIGHT.Size = New System.Drawing.Size(305, 16)
        Me.Label_APP_COPYRIGHT.TabIndex = 2
        Me.Label_APP_COPYRIGHT.Text = "VERSION: X.X.X.XX ( BUILD : XX.XX.XXXX )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label_APP_COPYRIGHT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_SPLASH_LOADING
        '
        Me.Label_SPLASH_LOADING.BackColor = System.Drawing.Color.Transparent
        Me.Label_SPLASH_LOADING.Font = New System.Drawing.Font("Segoe UI", 10.75!)
        Me.Label_SPLASH_LOADING.ForeColor = System.Drawing.Color.Black
        Me.Label_SPLASH_LOADING.Location = New System.Drawing.Point(6, 378)
        Me.Label_SPLASH_LOADING.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_SPLASH_LOADING.Name = "Label_SPLASH_LOADING"
        Me.Label_SPLASH_LOADING.Size = New System.Drawing.Size(425, 16)
        Me.Label_SPLASH_LOADING.TabIndex = 3
        Me.Label_SPLASH_LOADING.Text = "INITIALIZING APP..."
        '
        'Splash_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.DCS_Updater_GUI_Utility.My.Resources.Resources.SPLASH_BACKGROUND_2023H
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_SPLASH_LOADING)
        Me.Controls.Add(Me.Label_APP_COPYRIGHT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Splash_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label_APP_COPYRIGHT As Label
    Friend WithEvents Label_SPLASH_LOADING As Label
End Class
