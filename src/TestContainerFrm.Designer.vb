<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestContainerFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestContainerFrm))
        Me.WaveFormLPic = New System.Windows.Forms.PictureBox()
        Me.LoadWavBtn = New System.Windows.Forms.Button()
        Me.SelWavFileBtn = New System.Windows.Forms.Button()
        Me.SelWavFileLbl = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.WaveFormRPic = New System.Windows.Forms.PictureBox()
        Me.ZoomTrackBar = New System.Windows.Forms.TrackBar()
        Me.PlayBtnPic = New System.Windows.Forms.PictureBox()
        CType(Me.WaveFormLPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaveFormRPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WaveFormLPic
        '
        Me.WaveFormLPic.Image = CType(resources.GetObject("WaveFormLPic.Image"), System.Drawing.Image)
        Me.WaveFormLPic.Location = New System.Drawing.Point(0, 95)
        Me.WaveFormLPic.Name = "WaveFormLPic"
        Me.WaveFormLPic.Size = New System.Drawing.Size(1162, 395)
        Me.WaveFormLPic.TabIndex = 0
        Me.WaveFormLPic.TabStop = False
        '
        'LoadWavBtn
        '
        Me.LoadWavBtn.Location = New System.Drawing.Point(706, 35)
        Me.LoadWavBtn.Name = "LoadWavBtn"
        Me.LoadWavBtn.Size = New System.Drawing.Size(99, 27)
        Me.LoadWavBtn.TabIndex = 2
        Me.LoadWavBtn.Text = "Re load Wav"
        Me.LoadWavBtn.UseVisualStyleBackColor = True
        '
        'SelWavFileBtn
        '
        Me.SelWavFileBtn.Location = New System.Drawing.Point(666, 4)
        Me.SelWavFileBtn.Name = "SelWavFileBtn"
        Me.SelWavFileBtn.Size = New System.Drawing.Size(139, 27)
        Me.SelWavFileBtn.TabIndex = 2
        Me.SelWavFileBtn.Text = "Select and Load Wav File"
        Me.SelWavFileBtn.UseVisualStyleBackColor = True
        '
        'SelWavFileLbl
        '
        Me.SelWavFileLbl.AutoSize = True
        Me.SelWavFileLbl.Location = New System.Drawing.Point(813, 10)
        Me.SelWavFileLbl.Name = "SelWavFileLbl"
        Me.SelWavFileLbl.Size = New System.Drawing.Size(310, 13)
        Me.SelWavFileLbl.TabIndex = 3
        Me.SelWavFileLbl.Text = "C:\Users\Demo\Prog\AlreLio\Audio\AusAfriFemale1.wav"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(0, 65)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(1114, 27)
        Me.HScrollBar1.TabIndex = 4
        '
        'WaveFormRPic
        '
        Me.WaveFormRPic.Image = CType(resources.GetObject("WaveFormRPic.Image"), System.Drawing.Image)
        Me.WaveFormRPic.Location = New System.Drawing.Point(0, 496)
        Me.WaveFormRPic.Name = "WaveFormRPic"
        Me.WaveFormRPic.Size = New System.Drawing.Size(1162, 395)
        Me.WaveFormRPic.TabIndex = 0
        Me.WaveFormRPic.TabStop = False
        '
        'ZoomTrackBar
        '
        Me.ZoomTrackBar.LargeChange = 2
        Me.ZoomTrackBar.Location = New System.Drawing.Point(196, 6)
        Me.ZoomTrackBar.Minimum = 1
        Me.ZoomTrackBar.Name = "ZoomTrackBar"
        Me.ZoomTrackBar.Size = New System.Drawing.Size(240, 45)
        Me.ZoomTrackBar.TabIndex = 7
        Me.ZoomTrackBar.Value = 10
        '
        'PlayBtnPic
        '
        Me.PlayBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayBtnPic.BackgroundImage = CType(resources.GetObject("PlayBtnPic.BackgroundImage"), System.Drawing.Image)
        Me.PlayBtnPic.Image = CType(resources.GetObject("PlayBtnPic.Image"), System.Drawing.Image)
        Me.PlayBtnPic.Location = New System.Drawing.Point(496, 10)
        Me.PlayBtnPic.Name = "PlayBtnPic"
        Me.PlayBtnPic.Size = New System.Drawing.Size(40, 40)
        Me.PlayBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayBtnPic.TabIndex = 8
        Me.PlayBtnPic.TabStop = False
        '
        'TestContainerFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1336, 718)
        Me.Controls.Add(Me.PlayBtnPic)
        Me.Controls.Add(Me.ZoomTrackBar)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.SelWavFileLbl)
        Me.Controls.Add(Me.SelWavFileBtn)
        Me.Controls.Add(Me.LoadWavBtn)
        Me.Controls.Add(Me.WaveFormRPic)
        Me.Controls.Add(Me.WaveFormLPic)
        Me.Name = "TestContainerFrm"
        Me.ShowInTaskbar = False
        Me.Text = "Test Container"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.WaveFormLPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaveFormRPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WaveFormLPic As Windows.Forms.PictureBox
    Friend WithEvents LoadWavBtn As Windows.Forms.Button
    Friend WithEvents SelWavFileBtn As Windows.Forms.Button
    Friend WithEvents SelWavFileLbl As Windows.Forms.Label
    Friend WithEvents HScrollBar1 As Windows.Forms.HScrollBar
    Friend WithEvents WaveFormRPic As Windows.Forms.PictureBox
    Friend WithEvents ZoomTrackBar As Windows.Forms.TrackBar
    Friend WithEvents PlayBtnPic As Windows.Forms.PictureBox
End Class
