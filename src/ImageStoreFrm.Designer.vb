<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageStoreFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageStoreFrm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TrackPlayOrg = New System.Windows.Forms.PictureBox()
        Me.TrackBackgroundOrg = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TrackBack = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TrackPlayOrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBackgroundOrg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1457, 844)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TrackBack)
        Me.TabPage1.Controls.Add(Me.TrackPlayOrg)
        Me.TabPage1.Controls.Add(Me.TrackBackgroundOrg)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1449, 818)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Track"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TrackPlayOrg
        '
        Me.TrackPlayOrg.Image = CType(resources.GetObject("TrackPlayOrg.Image"), System.Drawing.Image)
        Me.TrackPlayOrg.Location = New System.Drawing.Point(68, 173)
        Me.TrackPlayOrg.Name = "TrackPlayOrg"
        Me.TrackPlayOrg.Size = New System.Drawing.Size(64, 64)
        Me.TrackPlayOrg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TrackPlayOrg.TabIndex = 0
        Me.TrackPlayOrg.TabStop = False
        '
        'TrackBackgroundOrg
        '
        Me.TrackBackgroundOrg.Image = CType(resources.GetObject("TrackBackgroundOrg.Image"), System.Drawing.Image)
        Me.TrackBackgroundOrg.Location = New System.Drawing.Point(18, 23)
        Me.TrackBackgroundOrg.Name = "TrackBackgroundOrg"
        Me.TrackBackgroundOrg.Size = New System.Drawing.Size(360, 120)
        Me.TrackBackgroundOrg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TrackBackgroundOrg.TabIndex = 0
        Me.TrackBackgroundOrg.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1449, 818)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TrackBack
        '
        Me.TrackBack.Image = CType(resources.GetObject("TrackBack.Image"), System.Drawing.Image)
        Me.TrackBack.Location = New System.Drawing.Point(188, 173)
        Me.TrackBack.Name = "TrackBack"
        Me.TrackBack.Size = New System.Drawing.Size(64, 64)
        Me.TrackBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TrackBack.TabIndex = 0
        Me.TrackBack.TabStop = False
        '
        'ImageStoreFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1463, 847)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ImageStoreFrm"
        Me.Text = "ImageStoreFrm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TrackPlayOrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBackgroundOrg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TrackBackgroundOrg As PictureBox
    Friend WithEvents TrackPlayOrg As PictureBox
    Friend WithEvents TrackBack As PictureBox
End Class
