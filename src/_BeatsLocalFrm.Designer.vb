<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _BeatsLocalFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_BeatsLocalFrm))
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.BeatNameLbl = New System.Windows.Forms.Label()
        Me.ArtistNameLbl = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BeatIconPic = New System.Windows.Forms.PictureBox()
        Me.RemvBtn = New System.Windows.Forms.Button()
        Me.FilBtn = New System.Windows.Forms.Button()
        Me.BeatCommentText = New System.Windows.Forms.TextBox()
        Me.DecBtn = New System.Windows.Forms.Button()
        Me.EncBtn = New System.Windows.Forms.Button()
        Me.ReceiveTxt = New System.Windows.Forms.TextBox()
        Me.DecTxt = New System.Windows.Forms.TextBox()
        Me.SendTxt = New System.Windows.Forms.TextBox()
        Me.SrcTxt = New System.Windows.Forms.TextBox()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.WebAddBeatBtn = New System.Windows.Forms.Button()
        Me.MainPanel.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeatIconPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.PictureBox11)
        Me.MainPanel.Controls.Add(Me.Panel1)
        Me.MainPanel.Controls.Add(Me.RemvBtn)
        Me.MainPanel.Controls.Add(Me.FilBtn)
        Me.MainPanel.Controls.Add(Me.BeatCommentText)
        Me.MainPanel.Controls.Add(Me.DecBtn)
        Me.MainPanel.Controls.Add(Me.EncBtn)
        Me.MainPanel.Controls.Add(Me.ReceiveTxt)
        Me.MainPanel.Controls.Add(Me.DecTxt)
        Me.MainPanel.Controls.Add(Me.SendTxt)
        Me.MainPanel.Controls.Add(Me.SrcTxt)
        Me.MainPanel.Controls.Add(Me.CloseBtn)
        Me.MainPanel.Controls.Add(Me.WebAddBeatBtn)
        Me.MainPanel.Location = New System.Drawing.Point(19, 17)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1307, 799)
        Me.MainPanel.TabIndex = 0
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Red
        Me.PictureBox11.Location = New System.Drawing.Point(497, 15)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(68, 47)
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.BeatNameLbl)
        Me.Panel1.Controls.Add(Me.ArtistNameLbl)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.BeatIconPic)
        Me.Panel1.Location = New System.Drawing.Point(41, 109)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(426, 110)
        Me.Panel1.TabIndex = 9
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(118, 90)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Report issue"
        '
        'BeatNameLbl
        '
        Me.BeatNameLbl.AutoSize = True
        Me.BeatNameLbl.BackColor = System.Drawing.Color.Transparent
        Me.BeatNameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeatNameLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BeatNameLbl.Location = New System.Drawing.Point(111, 40)
        Me.BeatNameLbl.Name = "BeatNameLbl"
        Me.BeatNameLbl.Size = New System.Drawing.Size(298, 16)
        Me.BeatNameLbl.TabIndex = 7
        Me.BeatNameLbl.Text = "Beat Name (Can be longer sentence here)"
        '
        'ArtistNameLbl
        '
        Me.ArtistNameLbl.AutoSize = True
        Me.ArtistNameLbl.BackColor = System.Drawing.Color.Transparent
        Me.ArtistNameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtistNameLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArtistNameLbl.Location = New System.Drawing.Point(111, 61)
        Me.ArtistNameLbl.Name = "ArtistNameLbl"
        Me.ArtistNameLbl.Size = New System.Drawing.Size(107, 16)
        Me.ArtistNameLbl.TabIndex = 7
        Me.ArtistNameLbl.Text = "Artist Nick Name"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(348, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 6
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(310, 5)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 6
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(386, 5)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 6
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(229, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(202, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 9)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(202, 9)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(175, 9)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(148, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(121, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(378, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'BeatIconPic
        '
        Me.BeatIconPic.Image = CType(resources.GetObject("BeatIconPic.Image"), System.Drawing.Image)
        Me.BeatIconPic.Location = New System.Drawing.Point(5, 5)
        Me.BeatIconPic.Name = "BeatIconPic"
        Me.BeatIconPic.Size = New System.Drawing.Size(100, 100)
        Me.BeatIconPic.TabIndex = 5
        Me.BeatIconPic.TabStop = False
        '
        'RemvBtn
        '
        Me.RemvBtn.Enabled = False
        Me.RemvBtn.Location = New System.Drawing.Point(821, 15)
        Me.RemvBtn.Name = "RemvBtn"
        Me.RemvBtn.Size = New System.Drawing.Size(75, 23)
        Me.RemvBtn.TabIndex = 7
        Me.RemvBtn.Text = "Remove Gap"
        Me.RemvBtn.UseVisualStyleBackColor = True
        '
        'FilBtn
        '
        Me.FilBtn.Enabled = False
        Me.FilBtn.Location = New System.Drawing.Point(726, 15)
        Me.FilBtn.Name = "FilBtn"
        Me.FilBtn.Size = New System.Drawing.Size(75, 23)
        Me.FilBtn.TabIndex = 7
        Me.FilBtn.Text = "Fill Gap"
        Me.FilBtn.UseVisualStyleBackColor = True
        '
        'BeatCommentText
        '
        Me.BeatCommentText.Location = New System.Drawing.Point(232, 81)
        Me.BeatCommentText.Multiline = True
        Me.BeatCommentText.Name = "BeatCommentText"
        Me.BeatCommentText.Size = New System.Drawing.Size(478, 62)
        Me.BeatCommentText.TabIndex = 6
        '
        'DecBtn
        '
        Me.DecBtn.Location = New System.Drawing.Point(821, 129)
        Me.DecBtn.Name = "DecBtn"
        Me.DecBtn.Size = New System.Drawing.Size(75, 23)
        Me.DecBtn.TabIndex = 4
        Me.DecBtn.Text = "Dec"
        Me.DecBtn.UseVisualStyleBackColor = True
        '
        'EncBtn
        '
        Me.EncBtn.Location = New System.Drawing.Point(726, 129)
        Me.EncBtn.Name = "EncBtn"
        Me.EncBtn.Size = New System.Drawing.Size(75, 23)
        Me.EncBtn.TabIndex = 3
        Me.EncBtn.Text = "Enc"
        Me.EncBtn.UseVisualStyleBackColor = True
        '
        'ReceiveTxt
        '
        Me.ReceiveTxt.Location = New System.Drawing.Point(12, 501)
        Me.ReceiveTxt.Multiline = True
        Me.ReceiveTxt.Name = "ReceiveTxt"
        Me.ReceiveTxt.Size = New System.Drawing.Size(820, 424)
        Me.ReceiveTxt.TabIndex = 2
        '
        'DecTxt
        '
        Me.DecTxt.Location = New System.Drawing.Point(838, 501)
        Me.DecTxt.Multiline = True
        Me.DecTxt.Name = "DecTxt"
        Me.DecTxt.Size = New System.Drawing.Size(820, 424)
        Me.DecTxt.TabIndex = 2
        '
        'SendTxt
        '
        Me.SendTxt.Location = New System.Drawing.Point(838, 215)
        Me.SendTxt.Multiline = True
        Me.SendTxt.Name = "SendTxt"
        Me.SendTxt.Size = New System.Drawing.Size(820, 280)
        Me.SendTxt.TabIndex = 2
        '
        'SrcTxt
        '
        Me.SrcTxt.Location = New System.Drawing.Point(12, 215)
        Me.SrcTxt.Multiline = True
        Me.SrcTxt.Name = "SrcTxt"
        Me.SrcTxt.Size = New System.Drawing.Size(820, 280)
        Me.SrcTxt.TabIndex = 2
        '
        'CloseBtn
        '
        Me.CloseBtn.Location = New System.Drawing.Point(12, 15)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(41, 31)
        Me.CloseBtn.TabIndex = 1
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'WebAddBeatBtn
        '
        Me.WebAddBeatBtn.Location = New System.Drawing.Point(232, 15)
        Me.WebAddBeatBtn.Name = "WebAddBeatBtn"
        Me.WebAddBeatBtn.Size = New System.Drawing.Size(139, 31)
        Me.WebAddBeatBtn.TabIndex = 0
        Me.WebAddBeatBtn.Text = "Test Web Add Beat"
        Me.WebAddBeatBtn.UseVisualStyleBackColor = True
        '
        '_BeatsLocalFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1427, 828)
        Me.Controls.Add(Me.MainPanel)
        Me.Name = "_BeatsLocalFrm"
        Me.Text = "BeatsFrm"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeatIconPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainPanel As Panel
    Friend WithEvents WebAddBeatBtn As Button
    Friend WithEvents CloseBtn As Button
    Friend WithEvents ReceiveTxt As TextBox
    Friend WithEvents DecTxt As TextBox
    Friend WithEvents SendTxt As TextBox
    Friend WithEvents SrcTxt As TextBox
    Friend WithEvents DecBtn As Button
    Friend WithEvents EncBtn As Button
    Friend WithEvents BeatCommentText As TextBox
    Friend WithEvents BeatIconPic As PictureBox
    Friend WithEvents RemvBtn As Button
    Friend WithEvents FilBtn As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents BeatNameLbl As Label
    Friend WithEvents ArtistNameLbl As Label
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
End Class
