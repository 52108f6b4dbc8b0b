<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstallWelcomeFrm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InstallWelcomeFrm))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GanapathyPic = New System.Windows.Forms.PictureBox
        Me.VersionLbl = New System.Windows.Forms.Label
        Me.DemoLbl1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimerActivate = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GanapathyPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(578, 415)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(91, 42)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'GanapathyPic
        '
        Me.GanapathyPic.BackColor = System.Drawing.Color.Transparent
        Me.GanapathyPic.Image = CType(resources.GetObject("GanapathyPic.Image"), System.Drawing.Image)
        Me.GanapathyPic.Location = New System.Drawing.Point(560, 12)
        Me.GanapathyPic.Name = "GanapathyPic"
        Me.GanapathyPic.Size = New System.Drawing.Size(128, 128)
        Me.GanapathyPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GanapathyPic.TabIndex = 14
        Me.GanapathyPic.TabStop = False
        '
        'VersionLbl
        '
        Me.VersionLbl.AutoSize = True
        Me.VersionLbl.BackColor = System.Drawing.Color.Transparent
        Me.VersionLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLbl.ForeColor = System.Drawing.Color.Yellow
        Me.VersionLbl.Location = New System.Drawing.Point(193, 106)
        Me.VersionLbl.Name = "VersionLbl"
        Me.VersionLbl.Size = New System.Drawing.Size(75, 24)
        Me.VersionLbl.TabIndex = 11
        Me.VersionLbl.Text = "Version"
        '
        'DemoLbl1
        '
        Me.DemoLbl1.BackColor = System.Drawing.Color.Transparent
        Me.DemoLbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLbl1.ForeColor = System.Drawing.Color.Yellow
        Me.DemoLbl1.Location = New System.Drawing.Point(20, 22)
        Me.DemoLbl1.Name = "DemoLbl1"
        Me.DemoLbl1.Size = New System.Drawing.Size(404, 84)
        Me.DemoLbl1.TabIndex = 13
        Me.DemoLbl1.Text = "IxbeLio Songster" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A uniq" & _
            "ue singing software"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(410, 320)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 72)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Please use the shortcut Icon " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to start the prog" & _
            "ram" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( in the Desktop or Start menu )"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimerActivate
        '
        Me.TimerActivate.Interval = 1000
        '
        'InstallWelcomeFrm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(700, 488)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GanapathyPic)
        Me.Controls.Add(Me.VersionLbl)
        Me.Controls.Add(Me.DemoLbl1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InstallWelcomeFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InstallWelcomeFrm"
        Me.TopMost = True
        CType(Me.GanapathyPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GanapathyPic As System.Windows.Forms.PictureBox
    Friend WithEvents VersionLbl As System.Windows.Forms.Label
    Friend WithEvents DemoLbl1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerActivate As System.Windows.Forms.Timer
End Class
