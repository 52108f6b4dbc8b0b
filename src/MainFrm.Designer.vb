Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.PrvThemeBtn = New System.Windows.Forms.Button()
        Me.NxtThemeBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TopTrackPanel = New System.Windows.Forms.Panel()
        Me.TopBeatEditPanel = New System.Windows.Forms.Panel()
        Me.BeatBackBtnPic = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ThemeColorPanel = New System.Windows.Forms.Panel()
        Me.ThemeNumberLbl = New System.Windows.Forms.Label()
        Me.ThemeColorRevertBtn = New System.Windows.Forms.Button()
        Me.ThemeColorCloseBtn = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ThemeHueTrackBar = New System.Windows.Forms.TrackBar()
        Me.ThemeBrightTrackBar = New System.Windows.Forms.TrackBar()
        Me.ThemeColorTrackBar = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MidLbl = New System.Windows.Forms.Label()
        Me.TopSingerPanel = New System.Windows.Forms.Panel()
        Me.TempoMinusBtnPic = New System.Windows.Forms.PictureBox()
        Me.TempoPlusBtnPic = New System.Windows.Forms.PictureBox()
        Me.HelpBtnPic = New System.Windows.Forms.PictureBox()
        Me.CursorPositionLbl = New System.Windows.Forms.Label()
        Me.PlayStartPositionLbl = New System.Windows.Forms.Label()
        Me.TempoDnBtnPic = New System.Windows.Forms.PictureBox()
        Me.PlayEndPositionLbl = New System.Windows.Forms.Label()
        Me.TempoUpBtnPic = New System.Windows.Forms.PictureBox()
        Me.TransparentPanelFromClass = New AlreLio.TransparentPanelClass()
        Me.TempoLbl = New System.Windows.Forms.Label()
        Me.MetronomeBtnPic = New System.Windows.Forms.PictureBox()
        Me.ScaleTypeBtnPic = New System.Windows.Forms.PictureBox()
        Me.TopPanelDivider2 = New System.Windows.Forms.PictureBox()
        Me.DemoOverlayPic = New System.Windows.Forms.PictureBox()
        Me.AboutBtnPic = New System.Windows.Forms.PictureBox()
        Me.PlaySelectBtnPic = New System.Windows.Forms.PictureBox()
        Me.PlayLoopBtnPic = New System.Windows.Forms.PictureBox()
        Me.PlayStopBtnPic = New System.Windows.Forms.PictureBox()
        Me.PlayBtnPic = New System.Windows.Forms.PictureBox()
        Me.SaveWaveBtnPic = New System.Windows.Forms.PictureBox()
        Me.OpenSourceWaveBtnPic = New System.Windows.Forms.PictureBox()
        Me.TopPanelDivider3 = New System.Windows.Forms.PictureBox()
        Me.TopPanelDivider1 = New System.Windows.Forms.PictureBox()
        Me.FileThemeBtnPic = New System.Windows.Forms.PictureBox()
        Me.FileSaveAsBtnPic = New System.Windows.Forms.PictureBox()
        Me.FileSaveBtnPic = New System.Windows.Forms.PictureBox()
        Me.FileOpenBtnPic = New System.Windows.Forms.PictureBox()
        Me.FileNewBtnPic = New System.Windows.Forms.PictureBox()
        Me.HilightPic = New System.Windows.Forms.PictureBox()
        Me.MagicBtnPic = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MetronomeFirstPosPic = New System.Windows.Forms.PictureBox()
        Me.ScaleBeatsPerBarDnBtnPic = New System.Windows.Forms.PictureBox()
        Me.ScaleBeatsPerBarUpBtnPic = New System.Windows.Forms.PictureBox()
        Me.Metronome2Pic = New System.Windows.Forms.PictureBox()
        Me.SwitchDispBarPic = New System.Windows.Forms.PictureBox()
        Me.UserNoteHourlyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SplashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FirstTimeActivateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PlayLoopPic = New System.Windows.Forms.PictureBox()
        Me.PlayLoopNotPic = New System.Windows.Forms.PictureBox()
        Me.PlayAllPic = New System.Windows.Forms.PictureBox()
        Me.PlaySelectedPic = New System.Windows.Forms.PictureBox()
        Me.TempoAdjustTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SwitchDispTimePic = New System.Windows.Forms.PictureBox()
        Me.MetronomeOnPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeOffPic = New System.Windows.Forms.PictureBox()
        Me.MetronomePopPnl = New System.Windows.Forms.Panel()
        Me.MetronomeNotesOffPic = New System.Windows.Forms.PictureBox()
        Me.CloseMetronomePop = New System.Windows.Forms.PictureBox()
        Me.MetronomeNotesPosPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeBeatsPosPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeNotesPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeBeatsPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeFirstPic = New System.Windows.Forms.PictureBox()
        Me.MetronomeChk = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MetronomeNotesChk = New System.Windows.Forms.CheckBox()
        Me.ScaleTypePopPnl = New System.Windows.Forms.Panel()
        Me.CloseScaleTypePop = New System.Windows.Forms.PictureBox()
        Me.ScaleBeatsSubDivDnBtnPic = New System.Windows.Forms.PictureBox()
        Me.ScaleBeatsSubDivUpBtnPic = New System.Windows.Forms.PictureBox()
        Me.ScaleBeatsSubDivLbl = New System.Windows.Forms.Label()
        Me.ScaleBeatsPerBarLbl = New System.Windows.Forms.Label()
        Me.ScaleTypeSecondsOpn = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ScaleTypeBeatOpn = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HiddenPanelForTopPanel = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopTrackPanel.SuspendLayout()
        Me.TopBeatEditPanel.SuspendLayout()
        CType(Me.BeatBackBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThemeColorPanel.SuspendLayout()
        CType(Me.ThemeHueTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeBrightTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThemeColorTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopSingerPanel.SuspendLayout()
        CType(Me.TempoMinusBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempoPlusBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempoDnBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempoUpBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleTypeBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopPanelDivider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoOverlayPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AboutBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaySelectBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayLoopBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayStopBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveWaveBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenSourceWaveBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopPanelDivider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopPanelDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileThemeBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSaveAsBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSaveBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileOpenBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileNewBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HilightPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagicBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeFirstPosPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleBeatsPerBarDnBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleBeatsPerBarUpBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Metronome2Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwitchDispBarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayLoopPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayLoopNotPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayAllPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlaySelectedPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SwitchDispTimePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeOnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeOffPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetronomePopPnl.SuspendLayout()
        CType(Me.MetronomeNotesOffPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseMetronomePop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeNotesPosPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeBeatsPosPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeNotesPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeBeatsPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MetronomeFirstPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScaleTypePopPnl.SuspendLayout()
        CType(Me.CloseScaleTypePop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleBeatsSubDivDnBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleBeatsSubDivUpBtnPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HiddenPanelForTopPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrvThemeBtn
        '
        Me.PrvThemeBtn.Location = New System.Drawing.Point(13, 248)
        Me.PrvThemeBtn.Name = "PrvThemeBtn"
        Me.PrvThemeBtn.Size = New System.Drawing.Size(69, 40)
        Me.PrvThemeBtn.TabIndex = 2
        Me.PrvThemeBtn.Text = "Previous Theme"
        Me.PrvThemeBtn.UseVisualStyleBackColor = True
        '
        'NxtThemeBtn
        '
        Me.NxtThemeBtn.Location = New System.Drawing.Point(126, 248)
        Me.NxtThemeBtn.Name = "NxtThemeBtn"
        Me.NxtThemeBtn.Size = New System.Drawing.Size(72, 40)
        Me.NxtThemeBtn.TabIndex = 2
        Me.NxtThemeBtn.Text = "Next Theme"
        Me.NxtThemeBtn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(21, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'TopTrackPanel
        '
        Me.TopTrackPanel.BackgroundImage = CType(resources.GetObject("TopTrackPanel.BackgroundImage"), System.Drawing.Image)
        Me.TopTrackPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopTrackPanel.Controls.Add(Me.PictureBox1)
        Me.TopTrackPanel.Location = New System.Drawing.Point(30, 237)
        Me.TopTrackPanel.Name = "TopTrackPanel"
        Me.TopTrackPanel.Size = New System.Drawing.Size(1124, 75)
        Me.TopTrackPanel.TabIndex = 4
        Me.TopTrackPanel.Visible = False
        '
        'TopBeatEditPanel
        '
        Me.TopBeatEditPanel.BackgroundImage = CType(resources.GetObject("TopBeatEditPanel.BackgroundImage"), System.Drawing.Image)
        Me.TopBeatEditPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopBeatEditPanel.Controls.Add(Me.BeatBackBtnPic)
        Me.TopBeatEditPanel.Location = New System.Drawing.Point(21, 323)
        Me.TopBeatEditPanel.Name = "TopBeatEditPanel"
        Me.TopBeatEditPanel.Size = New System.Drawing.Size(1124, 75)
        Me.TopBeatEditPanel.TabIndex = 5
        Me.TopBeatEditPanel.Visible = False
        '
        'BeatBackBtnPic
        '
        Me.BeatBackBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.BeatBackBtnPic.Image = CType(resources.GetObject("BeatBackBtnPic.Image"), System.Drawing.Image)
        Me.BeatBackBtnPic.Location = New System.Drawing.Point(12, 12)
        Me.BeatBackBtnPic.Name = "BeatBackBtnPic"
        Me.BeatBackBtnPic.Size = New System.Drawing.Size(25, 25)
        Me.BeatBackBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BeatBackBtnPic.TabIndex = 4
        Me.BeatBackBtnPic.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(201, 643)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(57, 44)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 3
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'ThemeColorPanel
        '
        Me.ThemeColorPanel.BackColor = System.Drawing.SystemColors.Control
        Me.ThemeColorPanel.Controls.Add(Me.ThemeNumberLbl)
        Me.ThemeColorPanel.Controls.Add(Me.ThemeColorRevertBtn)
        Me.ThemeColorPanel.Controls.Add(Me.ThemeColorCloseBtn)
        Me.ThemeColorPanel.Controls.Add(Me.Label5)
        Me.ThemeColorPanel.Controls.Add(Me.Label4)
        Me.ThemeColorPanel.Controls.Add(Me.Label6)
        Me.ThemeColorPanel.Controls.Add(Me.Label3)
        Me.ThemeColorPanel.Controls.Add(Me.Label2)
        Me.ThemeColorPanel.Controls.Add(Me.ThemeHueTrackBar)
        Me.ThemeColorPanel.Controls.Add(Me.NxtThemeBtn)
        Me.ThemeColorPanel.Controls.Add(Me.PrvThemeBtn)
        Me.ThemeColorPanel.Controls.Add(Me.ThemeBrightTrackBar)
        Me.ThemeColorPanel.Controls.Add(Me.ThemeColorTrackBar)
        Me.ThemeColorPanel.Controls.Add(Me.Label1)
        Me.ThemeColorPanel.Controls.Add(Me.MidLbl)
        Me.ThemeColorPanel.Location = New System.Drawing.Point(679, 51)
        Me.ThemeColorPanel.Name = "ThemeColorPanel"
        Me.ThemeColorPanel.Size = New System.Drawing.Size(400, 300)
        Me.ThemeColorPanel.TabIndex = 8
        Me.ThemeColorPanel.Visible = False
        '
        'ThemeNumberLbl
        '
        Me.ThemeNumberLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThemeNumberLbl.Location = New System.Drawing.Point(85, 252)
        Me.ThemeNumberLbl.Name = "ThemeNumberLbl"
        Me.ThemeNumberLbl.Size = New System.Drawing.Size(37, 33)
        Me.ThemeNumberLbl.TabIndex = 9
        Me.ThemeNumberLbl.Text = "999"
        Me.ThemeNumberLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ThemeColorRevertBtn
        '
        Me.ThemeColorRevertBtn.Location = New System.Drawing.Point(320, 264)
        Me.ThemeColorRevertBtn.Name = "ThemeColorRevertBtn"
        Me.ThemeColorRevertBtn.Size = New System.Drawing.Size(69, 23)
        Me.ThemeColorRevertBtn.TabIndex = 8
        Me.ThemeColorRevertBtn.Text = "Cancel"
        Me.ThemeColorRevertBtn.UseVisualStyleBackColor = True
        '
        'ThemeColorCloseBtn
        '
        Me.ThemeColorCloseBtn.Location = New System.Drawing.Point(320, 231)
        Me.ThemeColorCloseBtn.Name = "ThemeColorCloseBtn"
        Me.ThemeColorCloseBtn.Size = New System.Drawing.Size(69, 23)
        Me.ThemeColorCloseBtn.TabIndex = 7
        Me.ThemeColorCloseBtn.Text = "OK"
        Me.ThemeColorCloseBtn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Gray"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(276, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Color"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(276, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Bright"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Dark"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(113, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Color Shade:"
        '
        'ThemeHueTrackBar
        '
        Me.ThemeHueTrackBar.Location = New System.Drawing.Point(10, 46)
        Me.ThemeHueTrackBar.Maximum = 100
        Me.ThemeHueTrackBar.Minimum = -100
        Me.ThemeHueTrackBar.Name = "ThemeHueTrackBar"
        Me.ThemeHueTrackBar.Size = New System.Drawing.Size(383, 45)
        Me.ThemeHueTrackBar.TabIndex = 4
        Me.ThemeHueTrackBar.TickFrequency = 10
        Me.ThemeHueTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'ThemeBrightTrackBar
        '
        Me.ThemeBrightTrackBar.Location = New System.Drawing.Point(9, 183)
        Me.ThemeBrightTrackBar.Maximum = 50
        Me.ThemeBrightTrackBar.Minimum = -100
        Me.ThemeBrightTrackBar.Name = "ThemeBrightTrackBar"
        Me.ThemeBrightTrackBar.Size = New System.Drawing.Size(295, 45)
        Me.ThemeBrightTrackBar.TabIndex = 1
        Me.ThemeBrightTrackBar.TickFrequency = 10
        Me.ThemeBrightTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'ThemeColorTrackBar
        '
        Me.ThemeColorTrackBar.Location = New System.Drawing.Point(9, 112)
        Me.ThemeColorTrackBar.Maximum = 50
        Me.ThemeColorTrackBar.Minimum = -100
        Me.ThemeColorTrackBar.Name = "ThemeColorTrackBar"
        Me.ThemeColorTrackBar.Size = New System.Drawing.Size(295, 45)
        Me.ThemeColorTrackBar.TabIndex = 1
        Me.ThemeColorTrackBar.TickFrequency = 10
        Me.ThemeColorTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(389, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Background Theme"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MidLbl
        '
        Me.MidLbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MidLbl.Location = New System.Drawing.Point(196, 35)
        Me.MidLbl.Name = "MidLbl"
        Me.MidLbl.Size = New System.Drawing.Size(10, 202)
        Me.MidLbl.TabIndex = 6
        '
        'TopSingerPanel
        '
        Me.TopSingerPanel.BackgroundImage = CType(resources.GetObject("TopSingerPanel.BackgroundImage"), System.Drawing.Image)
        Me.TopSingerPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopSingerPanel.Controls.Add(Me.TempoMinusBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.TempoPlusBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.HelpBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.CursorPositionLbl)
        Me.TopSingerPanel.Controls.Add(Me.PlayStartPositionLbl)
        Me.TopSingerPanel.Controls.Add(Me.TempoDnBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.PlayEndPositionLbl)
        Me.TopSingerPanel.Controls.Add(Me.TempoUpBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.TransparentPanelFromClass)
        Me.TopSingerPanel.Controls.Add(Me.TempoLbl)
        Me.TopSingerPanel.Controls.Add(Me.MetronomeBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.ScaleTypeBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.TopPanelDivider2)
        Me.TopSingerPanel.Controls.Add(Me.DemoOverlayPic)
        Me.TopSingerPanel.Controls.Add(Me.AboutBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.PlaySelectBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.PlayLoopBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.PlayStopBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.PlayBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.SaveWaveBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.OpenSourceWaveBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.TopPanelDivider3)
        Me.TopSingerPanel.Controls.Add(Me.TopPanelDivider1)
        Me.TopSingerPanel.Controls.Add(Me.FileThemeBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.FileSaveAsBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.FileSaveBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.FileOpenBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.FileNewBtnPic)
        Me.TopSingerPanel.Controls.Add(Me.HilightPic)
        Me.TopSingerPanel.Location = New System.Drawing.Point(21, 525)
        Me.TopSingerPanel.Name = "TopSingerPanel"
        Me.TopSingerPanel.Size = New System.Drawing.Size(1124, 42)
        Me.TopSingerPanel.TabIndex = 9
        Me.TopSingerPanel.Visible = False
        '
        'TempoMinusBtnPic
        '
        Me.TempoMinusBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempoMinusBtnPic.Image = CType(resources.GetObject("TempoMinusBtnPic.Image"), System.Drawing.Image)
        Me.TempoMinusBtnPic.Location = New System.Drawing.Point(621, 20)
        Me.TempoMinusBtnPic.Name = "TempoMinusBtnPic"
        Me.TempoMinusBtnPic.Size = New System.Drawing.Size(20, 20)
        Me.TempoMinusBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempoMinusBtnPic.TabIndex = 26
        Me.TempoMinusBtnPic.TabStop = False
        Me.TempoMinusBtnPic.Tag = "-1"
        Me.ToolTip1.SetToolTip(Me.TempoMinusBtnPic, "Tempo -1")
        '
        'TempoPlusBtnPic
        '
        Me.TempoPlusBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempoPlusBtnPic.Image = CType(resources.GetObject("TempoPlusBtnPic.Image"), System.Drawing.Image)
        Me.TempoPlusBtnPic.Location = New System.Drawing.Point(621, 2)
        Me.TempoPlusBtnPic.Name = "TempoPlusBtnPic"
        Me.TempoPlusBtnPic.Size = New System.Drawing.Size(20, 20)
        Me.TempoPlusBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempoPlusBtnPic.TabIndex = 27
        Me.TempoPlusBtnPic.TabStop = False
        Me.TempoPlusBtnPic.Tag = "1"
        Me.ToolTip1.SetToolTip(Me.TempoPlusBtnPic, "Tempo +1")
        '
        'HelpBtnPic
        '
        Me.HelpBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.HelpBtnPic.Image = CType(resources.GetObject("HelpBtnPic.Image"), System.Drawing.Image)
        Me.HelpBtnPic.Location = New System.Drawing.Point(780, 7)
        Me.HelpBtnPic.Name = "HelpBtnPic"
        Me.HelpBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.HelpBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpBtnPic.TabIndex = 25
        Me.HelpBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HelpBtnPic, "Help")
        '
        'CursorPositionLbl
        '
        Me.CursorPositionLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.CursorPositionLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CursorPositionLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.CursorPositionLbl.Location = New System.Drawing.Point(308, -1)
        Me.CursorPositionLbl.Name = "CursorPositionLbl"
        Me.CursorPositionLbl.Size = New System.Drawing.Size(91, 14)
        Me.CursorPositionLbl.TabIndex = 24
        Me.CursorPositionLbl.Text = "999 : 15 : 15"
        Me.CursorPositionLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.CursorPositionLbl, "Cursor Position")
        '
        'PlayStartPositionLbl
        '
        Me.PlayStartPositionLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.PlayStartPositionLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStartPositionLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.PlayStartPositionLbl.Location = New System.Drawing.Point(308, 13)
        Me.PlayStartPositionLbl.Name = "PlayStartPositionLbl"
        Me.PlayStartPositionLbl.Size = New System.Drawing.Size(91, 14)
        Me.PlayStartPositionLbl.TabIndex = 24
        Me.PlayStartPositionLbl.Text = "999 : 15 : 15"
        Me.PlayStartPositionLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PlayStartPositionLbl, "Play Start Position")
        '
        'TempoDnBtnPic
        '
        Me.TempoDnBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempoDnBtnPic.Image = CType(resources.GetObject("TempoDnBtnPic.Image"), System.Drawing.Image)
        Me.TempoDnBtnPic.Location = New System.Drawing.Point(646, 22)
        Me.TempoDnBtnPic.Name = "TempoDnBtnPic"
        Me.TempoDnBtnPic.Size = New System.Drawing.Size(28, 16)
        Me.TempoDnBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempoDnBtnPic.TabIndex = 9
        Me.TempoDnBtnPic.TabStop = False
        Me.TempoDnBtnPic.Tag = "-5"
        Me.ToolTip1.SetToolTip(Me.TempoDnBtnPic, "Tempo -5%")
        '
        'PlayEndPositionLbl
        '
        Me.PlayEndPositionLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.PlayEndPositionLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayEndPositionLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.PlayEndPositionLbl.Location = New System.Drawing.Point(308, 27)
        Me.PlayEndPositionLbl.Name = "PlayEndPositionLbl"
        Me.PlayEndPositionLbl.Size = New System.Drawing.Size(91, 14)
        Me.PlayEndPositionLbl.TabIndex = 24
        Me.PlayEndPositionLbl.Text = "999 : 15 : 15"
        Me.PlayEndPositionLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.PlayEndPositionLbl, "Play End Position")
        '
        'TempoUpBtnPic
        '
        Me.TempoUpBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.TempoUpBtnPic.Image = CType(resources.GetObject("TempoUpBtnPic.Image"), System.Drawing.Image)
        Me.TempoUpBtnPic.Location = New System.Drawing.Point(646, 3)
        Me.TempoUpBtnPic.Name = "TempoUpBtnPic"
        Me.TempoUpBtnPic.Size = New System.Drawing.Size(28, 16)
        Me.TempoUpBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TempoUpBtnPic.TabIndex = 9
        Me.TempoUpBtnPic.TabStop = False
        Me.TempoUpBtnPic.Tag = "5"
        Me.ToolTip1.SetToolTip(Me.TempoUpBtnPic, "Tempo +5%")
        '
        'TransparentPanelFromClass
        '
        Me.TransparentPanelFromClass.BackgroundImage = CType(resources.GetObject("TransparentPanelFromClass.BackgroundImage"), System.Drawing.Image)
        Me.TransparentPanelFromClass.Location = New System.Drawing.Point(0, 0)
        Me.TransparentPanelFromClass.Name = "TransparentPanelFromClass"
        Me.TransparentPanelFromClass.Size = New System.Drawing.Size(100, 20)
        Me.TransparentPanelFromClass.TabIndex = 22
        '
        'TempoLbl
        '
        Me.TempoLbl.BackColor = System.Drawing.Color.Transparent
        Me.TempoLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempoLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.TempoLbl.Location = New System.Drawing.Point(556, 6)
        Me.TempoLbl.Name = "TempoLbl"
        Me.TempoLbl.Size = New System.Drawing.Size(68, 28)
        Me.TempoLbl.TabIndex = 5
        Me.TempoLbl.Text = "100"
        Me.TempoLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.TempoLbl, "Tempo")
        '
        'MetronomeBtnPic
        '
        Me.MetronomeBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeBtnPic.Image = CType(resources.GetObject("MetronomeBtnPic.Image"), System.Drawing.Image)
        Me.MetronomeBtnPic.Location = New System.Drawing.Point(700, 7)
        Me.MetronomeBtnPic.Name = "MetronomeBtnPic"
        Me.MetronomeBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.MetronomeBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeBtnPic.TabIndex = 20
        Me.MetronomeBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MetronomeBtnPic, "Metronome")
        '
        'ScaleTypeBtnPic
        '
        Me.ScaleTypeBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ScaleTypeBtnPic.Image = CType(resources.GetObject("ScaleTypeBtnPic.Image"), System.Drawing.Image)
        Me.ScaleTypeBtnPic.Location = New System.Drawing.Point(269, 6)
        Me.ScaleTypeBtnPic.Name = "ScaleTypeBtnPic"
        Me.ScaleTypeBtnPic.Size = New System.Drawing.Size(28, 28)
        Me.ScaleTypeBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScaleTypeBtnPic.TabIndex = 23
        Me.ScaleTypeBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScaleTypeBtnPic, "Scale Type:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bar&Beat or " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Second&Frame")
        '
        'TopPanelDivider2
        '
        Me.TopPanelDivider2.BackColor = System.Drawing.Color.Transparent
        Me.TopPanelDivider2.Image = CType(resources.GetObject("TopPanelDivider2.Image"), System.Drawing.Image)
        Me.TopPanelDivider2.Location = New System.Drawing.Point(254, 0)
        Me.TopPanelDivider2.Name = "TopPanelDivider2"
        Me.TopPanelDivider2.Size = New System.Drawing.Size(6, 42)
        Me.TopPanelDivider2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TopPanelDivider2.TabIndex = 19
        Me.TopPanelDivider2.TabStop = False
        '
        'DemoOverlayPic
        '
        Me.DemoOverlayPic.BackColor = System.Drawing.Color.Transparent
        Me.DemoOverlayPic.Image = CType(resources.GetObject("DemoOverlayPic.Image"), System.Drawing.Image)
        Me.DemoOverlayPic.Location = New System.Drawing.Point(1073, 14)
        Me.DemoOverlayPic.Name = "DemoOverlayPic"
        Me.DemoOverlayPic.Size = New System.Drawing.Size(26, 26)
        Me.DemoOverlayPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DemoOverlayPic.TabIndex = 16
        Me.DemoOverlayPic.TabStop = False
        Me.DemoOverlayPic.Visible = False
        '
        'AboutBtnPic
        '
        Me.AboutBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.AboutBtnPic.Image = CType(resources.GetObject("AboutBtnPic.Image"), System.Drawing.Image)
        Me.AboutBtnPic.Location = New System.Drawing.Point(820, 6)
        Me.AboutBtnPic.Name = "AboutBtnPic"
        Me.AboutBtnPic.Size = New System.Drawing.Size(28, 28)
        Me.AboutBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AboutBtnPic.TabIndex = 12
        Me.AboutBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AboutBtnPic, "About IxbeLio Songster")
        '
        'PlaySelectBtnPic
        '
        Me.PlaySelectBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.PlaySelectBtnPic.Image = CType(resources.GetObject("PlaySelectBtnPic.Image"), System.Drawing.Image)
        Me.PlaySelectBtnPic.Location = New System.Drawing.Point(522, 7)
        Me.PlaySelectBtnPic.Name = "PlaySelectBtnPic"
        Me.PlaySelectBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.PlaySelectBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlaySelectBtnPic.TabIndex = 8
        Me.PlaySelectBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlaySelectBtnPic, "Play Selected / Play All")
        '
        'PlayLoopBtnPic
        '
        Me.PlayLoopBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayLoopBtnPic.Image = CType(resources.GetObject("PlayLoopBtnPic.Image"), System.Drawing.Image)
        Me.PlayLoopBtnPic.Location = New System.Drawing.Point(484, 7)
        Me.PlayLoopBtnPic.Name = "PlayLoopBtnPic"
        Me.PlayLoopBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayLoopBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayLoopBtnPic.TabIndex = 8
        Me.PlayLoopBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayLoopBtnPic, "Play Loop / Play Once")
        '
        'PlayStopBtnPic
        '
        Me.PlayStopBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayStopBtnPic.Image = CType(resources.GetObject("PlayStopBtnPic.Image"), System.Drawing.Image)
        Me.PlayStopBtnPic.Location = New System.Drawing.Point(445, 7)
        Me.PlayStopBtnPic.Name = "PlayStopBtnPic"
        Me.PlayStopBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayStopBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayStopBtnPic.TabIndex = 8
        Me.PlayStopBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayStopBtnPic, "Stop Play")
        '
        'PlayBtnPic
        '
        Me.PlayBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayBtnPic.Image = CType(resources.GetObject("PlayBtnPic.Image"), System.Drawing.Image)
        Me.PlayBtnPic.Location = New System.Drawing.Point(407, 7)
        Me.PlayBtnPic.Name = "PlayBtnPic"
        Me.PlayBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayBtnPic.TabIndex = 8
        Me.PlayBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayBtnPic, "Play Start")
        '
        'SaveWaveBtnPic
        '
        Me.SaveWaveBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.SaveWaveBtnPic.Image = CType(resources.GetObject("SaveWaveBtnPic.Image"), System.Drawing.Image)
        Me.SaveWaveBtnPic.Location = New System.Drawing.Point(218, 7)
        Me.SaveWaveBtnPic.Name = "SaveWaveBtnPic"
        Me.SaveWaveBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.SaveWaveBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveWaveBtnPic.TabIndex = 8
        Me.SaveWaveBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveWaveBtnPic, "Save Output Audio (.wav)")
        '
        'OpenSourceWaveBtnPic
        '
        Me.OpenSourceWaveBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.OpenSourceWaveBtnPic.Image = CType(resources.GetObject("OpenSourceWaveBtnPic.Image"), System.Drawing.Image)
        Me.OpenSourceWaveBtnPic.Location = New System.Drawing.Point(180, 7)
        Me.OpenSourceWaveBtnPic.Name = "OpenSourceWaveBtnPic"
        Me.OpenSourceWaveBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.OpenSourceWaveBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpenSourceWaveBtnPic.TabIndex = 8
        Me.OpenSourceWaveBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.OpenSourceWaveBtnPic, "Import Audio (.wav)")
        '
        'TopPanelDivider3
        '
        Me.TopPanelDivider3.BackColor = System.Drawing.Color.Transparent
        Me.TopPanelDivider3.Image = CType(resources.GetObject("TopPanelDivider3.Image"), System.Drawing.Image)
        Me.TopPanelDivider3.Location = New System.Drawing.Point(682, 0)
        Me.TopPanelDivider3.Name = "TopPanelDivider3"
        Me.TopPanelDivider3.Size = New System.Drawing.Size(6, 42)
        Me.TopPanelDivider3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TopPanelDivider3.TabIndex = 7
        Me.TopPanelDivider3.TabStop = False
        '
        'TopPanelDivider1
        '
        Me.TopPanelDivider1.BackColor = System.Drawing.Color.Transparent
        Me.TopPanelDivider1.Image = CType(resources.GetObject("TopPanelDivider1.Image"), System.Drawing.Image)
        Me.TopPanelDivider1.Location = New System.Drawing.Point(164, 0)
        Me.TopPanelDivider1.Name = "TopPanelDivider1"
        Me.TopPanelDivider1.Size = New System.Drawing.Size(6, 42)
        Me.TopPanelDivider1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TopPanelDivider1.TabIndex = 7
        Me.TopPanelDivider1.TabStop = False
        '
        'FileThemeBtnPic
        '
        Me.FileThemeBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.FileThemeBtnPic.Image = CType(resources.GetObject("FileThemeBtnPic.Image"), System.Drawing.Image)
        Me.FileThemeBtnPic.Location = New System.Drawing.Point(740, 6)
        Me.FileThemeBtnPic.Name = "FileThemeBtnPic"
        Me.FileThemeBtnPic.Size = New System.Drawing.Size(28, 28)
        Me.FileThemeBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileThemeBtnPic.TabIndex = 6
        Me.FileThemeBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileThemeBtnPic, "Change Background Theme")
        '
        'FileSaveAsBtnPic
        '
        Me.FileSaveAsBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.FileSaveAsBtnPic.Image = CType(resources.GetObject("FileSaveAsBtnPic.Image"), System.Drawing.Image)
        Me.FileSaveAsBtnPic.Location = New System.Drawing.Point(127, 7)
        Me.FileSaveAsBtnPic.Name = "FileSaveAsBtnPic"
        Me.FileSaveAsBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.FileSaveAsBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileSaveAsBtnPic.TabIndex = 5
        Me.FileSaveAsBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileSaveAsBtnPic, "Save As.. Project")
        '
        'FileSaveBtnPic
        '
        Me.FileSaveBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.FileSaveBtnPic.Image = CType(resources.GetObject("FileSaveBtnPic.Image"), System.Drawing.Image)
        Me.FileSaveBtnPic.Location = New System.Drawing.Point(87, 7)
        Me.FileSaveBtnPic.Name = "FileSaveBtnPic"
        Me.FileSaveBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.FileSaveBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileSaveBtnPic.TabIndex = 5
        Me.FileSaveBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileSaveBtnPic, "Save Project")
        '
        'FileOpenBtnPic
        '
        Me.FileOpenBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.FileOpenBtnPic.Image = CType(resources.GetObject("FileOpenBtnPic.Image"), System.Drawing.Image)
        Me.FileOpenBtnPic.Location = New System.Drawing.Point(47, 7)
        Me.FileOpenBtnPic.Name = "FileOpenBtnPic"
        Me.FileOpenBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.FileOpenBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileOpenBtnPic.TabIndex = 5
        Me.FileOpenBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileOpenBtnPic, "Open Project")
        '
        'FileNewBtnPic
        '
        Me.FileNewBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.FileNewBtnPic.Image = CType(resources.GetObject("FileNewBtnPic.Image"), System.Drawing.Image)
        Me.FileNewBtnPic.Location = New System.Drawing.Point(8, 7)
        Me.FileNewBtnPic.Name = "FileNewBtnPic"
        Me.FileNewBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.FileNewBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileNewBtnPic.TabIndex = 5
        Me.FileNewBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileNewBtnPic, "New Project")
        '
        'HilightPic
        '
        Me.HilightPic.BackColor = System.Drawing.Color.Transparent
        Me.HilightPic.Image = CType(resources.GetObject("HilightPic.Image"), System.Drawing.Image)
        Me.HilightPic.Location = New System.Drawing.Point(1051, 2)
        Me.HilightPic.Name = "HilightPic"
        Me.HilightPic.Size = New System.Drawing.Size(36, 36)
        Me.HilightPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HilightPic.TabIndex = 18
        Me.HilightPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HilightPic, "Save Project")
        Me.HilightPic.Visible = False
        '
        'MagicBtnPic
        '
        Me.MagicBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.MagicBtnPic.Image = CType(resources.GetObject("MagicBtnPic.Image"), System.Drawing.Image)
        Me.MagicBtnPic.Location = New System.Drawing.Point(33, 587)
        Me.MagicBtnPic.Name = "MagicBtnPic"
        Me.MagicBtnPic.Size = New System.Drawing.Size(26, 26)
        Me.MagicBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MagicBtnPic.TabIndex = 4
        Me.MagicBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MagicBtnPic, "Magic")
        Me.MagicBtnPic.Visible = False
        '
        'MetronomeFirstPosPic
        '
        Me.MetronomeFirstPosPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeFirstPosPic.Image = CType(resources.GetObject("MetronomeFirstPosPic.Image"), System.Drawing.Image)
        Me.MetronomeFirstPosPic.Location = New System.Drawing.Point(97, 29)
        Me.MetronomeFirstPosPic.Name = "MetronomeFirstPosPic"
        Me.MetronomeFirstPosPic.Size = New System.Drawing.Size(24, 24)
        Me.MetronomeFirstPosPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeFirstPosPic.TabIndex = 19
        Me.MetronomeFirstPosPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MetronomeFirstPosPic, "Save Project")
        '
        'ScaleBeatsPerBarDnBtnPic
        '
        Me.ScaleBeatsPerBarDnBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsPerBarDnBtnPic.Image = CType(resources.GetObject("ScaleBeatsPerBarDnBtnPic.Image"), System.Drawing.Image)
        Me.ScaleBeatsPerBarDnBtnPic.Location = New System.Drawing.Point(77, 69)
        Me.ScaleBeatsPerBarDnBtnPic.Name = "ScaleBeatsPerBarDnBtnPic"
        Me.ScaleBeatsPerBarDnBtnPic.Size = New System.Drawing.Size(26, 15)
        Me.ScaleBeatsPerBarDnBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScaleBeatsPerBarDnBtnPic.TabIndex = 10
        Me.ScaleBeatsPerBarDnBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScaleBeatsPerBarDnBtnPic, "Tempo Down")
        '
        'ScaleBeatsPerBarUpBtnPic
        '
        Me.ScaleBeatsPerBarUpBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsPerBarUpBtnPic.Image = CType(resources.GetObject("ScaleBeatsPerBarUpBtnPic.Image"), System.Drawing.Image)
        Me.ScaleBeatsPerBarUpBtnPic.Location = New System.Drawing.Point(77, 49)
        Me.ScaleBeatsPerBarUpBtnPic.Name = "ScaleBeatsPerBarUpBtnPic"
        Me.ScaleBeatsPerBarUpBtnPic.Size = New System.Drawing.Size(26, 15)
        Me.ScaleBeatsPerBarUpBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScaleBeatsPerBarUpBtnPic.TabIndex = 11
        Me.ScaleBeatsPerBarUpBtnPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScaleBeatsPerBarUpBtnPic, "Tempo Up")
        '
        'Metronome2Pic
        '
        Me.Metronome2Pic.BackColor = System.Drawing.Color.Transparent
        Me.Metronome2Pic.Image = CType(resources.GetObject("Metronome2Pic.Image"), System.Drawing.Image)
        Me.Metronome2Pic.Location = New System.Drawing.Point(27, 23)
        Me.Metronome2Pic.Name = "Metronome2Pic"
        Me.Metronome2Pic.Size = New System.Drawing.Size(26, 26)
        Me.Metronome2Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Metronome2Pic.TabIndex = 21
        Me.Metronome2Pic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Metronome2Pic, "Metronome")
        '
        'SwitchDispBarPic
        '
        Me.SwitchDispBarPic.BackColor = System.Drawing.Color.Transparent
        Me.SwitchDispBarPic.Image = CType(resources.GetObject("SwitchDispBarPic.Image"), System.Drawing.Image)
        Me.SwitchDispBarPic.Location = New System.Drawing.Point(12, 3)
        Me.SwitchDispBarPic.Name = "SwitchDispBarPic"
        Me.SwitchDispBarPic.Size = New System.Drawing.Size(28, 28)
        Me.SwitchDispBarPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SwitchDispBarPic.TabIndex = 24
        Me.SwitchDispBarPic.TabStop = False
        Me.SwitchDispBarPic.Visible = False
        '
        'UserNoteHourlyTimer
        '
        Me.UserNoteHourlyTimer.Interval = 30000
        '
        'SplashTimer
        '
        Me.SplashTimer.Interval = 500
        '
        'FirstTimeActivateTimer
        '
        Me.FirstTimeActivateTimer.Interval = 4000
        '
        'PlayLoopPic
        '
        Me.PlayLoopPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayLoopPic.Image = CType(resources.GetObject("PlayLoopPic.Image"), System.Drawing.Image)
        Me.PlayLoopPic.Location = New System.Drawing.Point(57, 5)
        Me.PlayLoopPic.Name = "PlayLoopPic"
        Me.PlayLoopPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayLoopPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayLoopPic.TabIndex = 8
        Me.PlayLoopPic.TabStop = False
        Me.PlayLoopPic.Visible = False
        '
        'PlayLoopNotPic
        '
        Me.PlayLoopNotPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayLoopNotPic.Image = CType(resources.GetObject("PlayLoopNotPic.Image"), System.Drawing.Image)
        Me.PlayLoopNotPic.Location = New System.Drawing.Point(57, 43)
        Me.PlayLoopNotPic.Name = "PlayLoopNotPic"
        Me.PlayLoopNotPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayLoopNotPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayLoopNotPic.TabIndex = 8
        Me.PlayLoopNotPic.TabStop = False
        Me.PlayLoopNotPic.Visible = False
        '
        'PlayAllPic
        '
        Me.PlayAllPic.BackColor = System.Drawing.Color.Transparent
        Me.PlayAllPic.Image = CType(resources.GetObject("PlayAllPic.Image"), System.Drawing.Image)
        Me.PlayAllPic.Location = New System.Drawing.Point(102, 5)
        Me.PlayAllPic.Name = "PlayAllPic"
        Me.PlayAllPic.Size = New System.Drawing.Size(26, 26)
        Me.PlayAllPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayAllPic.TabIndex = 8
        Me.PlayAllPic.TabStop = False
        Me.PlayAllPic.Visible = False
        '
        'PlaySelectedPic
        '
        Me.PlaySelectedPic.BackColor = System.Drawing.Color.Transparent
        Me.PlaySelectedPic.Image = CType(resources.GetObject("PlaySelectedPic.Image"), System.Drawing.Image)
        Me.PlaySelectedPic.Location = New System.Drawing.Point(102, 43)
        Me.PlaySelectedPic.Name = "PlaySelectedPic"
        Me.PlaySelectedPic.Size = New System.Drawing.Size(26, 26)
        Me.PlaySelectedPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlaySelectedPic.TabIndex = 8
        Me.PlaySelectedPic.TabStop = False
        Me.PlaySelectedPic.Visible = False
        '
        'SwitchDispTimePic
        '
        Me.SwitchDispTimePic.BackColor = System.Drawing.Color.Transparent
        Me.SwitchDispTimePic.Image = CType(resources.GetObject("SwitchDispTimePic.Image"), System.Drawing.Image)
        Me.SwitchDispTimePic.Location = New System.Drawing.Point(11, 37)
        Me.SwitchDispTimePic.Name = "SwitchDispTimePic"
        Me.SwitchDispTimePic.Size = New System.Drawing.Size(28, 28)
        Me.SwitchDispTimePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SwitchDispTimePic.TabIndex = 24
        Me.SwitchDispTimePic.TabStop = False
        Me.SwitchDispTimePic.Visible = False
        '
        'MetronomeOnPic
        '
        Me.MetronomeOnPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeOnPic.Image = CType(resources.GetObject("MetronomeOnPic.Image"), System.Drawing.Image)
        Me.MetronomeOnPic.Location = New System.Drawing.Point(146, 5)
        Me.MetronomeOnPic.Name = "MetronomeOnPic"
        Me.MetronomeOnPic.Size = New System.Drawing.Size(26, 26)
        Me.MetronomeOnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeOnPic.TabIndex = 20
        Me.MetronomeOnPic.TabStop = False
        Me.MetronomeOnPic.Visible = False
        '
        'MetronomeOffPic
        '
        Me.MetronomeOffPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeOffPic.Image = CType(resources.GetObject("MetronomeOffPic.Image"), System.Drawing.Image)
        Me.MetronomeOffPic.Location = New System.Drawing.Point(146, 41)
        Me.MetronomeOffPic.Name = "MetronomeOffPic"
        Me.MetronomeOffPic.Size = New System.Drawing.Size(26, 26)
        Me.MetronomeOffPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeOffPic.TabIndex = 20
        Me.MetronomeOffPic.TabStop = False
        Me.MetronomeOffPic.Visible = False
        '
        'MetronomePopPnl
        '
        Me.MetronomePopPnl.BackgroundImage = CType(resources.GetObject("MetronomePopPnl.BackgroundImage"), System.Drawing.Image)
        Me.MetronomePopPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeNotesOffPic)
        Me.MetronomePopPnl.Controls.Add(Me.Metronome2Pic)
        Me.MetronomePopPnl.Controls.Add(Me.CloseMetronomePop)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeNotesPosPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeBeatsPosPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeFirstPosPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeNotesPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeBeatsPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeFirstPic)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeChk)
        Me.MetronomePopPnl.Controls.Add(Me.Label9)
        Me.MetronomePopPnl.Controls.Add(Me.Label8)
        Me.MetronomePopPnl.Controls.Add(Me.Label7)
        Me.MetronomePopPnl.Controls.Add(Me.MetronomeNotesChk)
        Me.MetronomePopPnl.Location = New System.Drawing.Point(380, 412)
        Me.MetronomePopPnl.Name = "MetronomePopPnl"
        Me.MetronomePopPnl.Size = New System.Drawing.Size(515, 90)
        Me.MetronomePopPnl.TabIndex = 25
        Me.MetronomePopPnl.Visible = False
        '
        'MetronomeNotesOffPic
        '
        Me.MetronomeNotesOffPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeNotesOffPic.Image = CType(resources.GetObject("MetronomeNotesOffPic.Image"), System.Drawing.Image)
        Me.MetronomeNotesOffPic.Location = New System.Drawing.Point(427, 41)
        Me.MetronomeNotesOffPic.Name = "MetronomeNotesOffPic"
        Me.MetronomeNotesOffPic.Size = New System.Drawing.Size(136, 72)
        Me.MetronomeNotesOffPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeNotesOffPic.TabIndex = 26
        Me.MetronomeNotesOffPic.TabStop = False
        Me.MetronomeNotesOffPic.Visible = False
        '
        'CloseMetronomePop
        '
        Me.CloseMetronomePop.BackColor = System.Drawing.Color.Transparent
        Me.CloseMetronomePop.Image = CType(resources.GetObject("CloseMetronomePop.Image"), System.Drawing.Image)
        Me.CloseMetronomePop.Location = New System.Drawing.Point(495, 0)
        Me.CloseMetronomePop.Name = "CloseMetronomePop"
        Me.CloseMetronomePop.Size = New System.Drawing.Size(20, 20)
        Me.CloseMetronomePop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseMetronomePop.TabIndex = 19
        Me.CloseMetronomePop.TabStop = False
        '
        'MetronomeNotesPosPic
        '
        Me.MetronomeNotesPosPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeNotesPosPic.Image = CType(resources.GetObject("MetronomeNotesPosPic.Image"), System.Drawing.Image)
        Me.MetronomeNotesPosPic.Location = New System.Drawing.Point(379, 29)
        Me.MetronomeNotesPosPic.Name = "MetronomeNotesPosPic"
        Me.MetronomeNotesPosPic.Size = New System.Drawing.Size(24, 24)
        Me.MetronomeNotesPosPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeNotesPosPic.TabIndex = 19
        Me.MetronomeNotesPosPic.TabStop = False
        '
        'MetronomeBeatsPosPic
        '
        Me.MetronomeBeatsPosPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeBeatsPosPic.Image = CType(resources.GetObject("MetronomeBeatsPosPic.Image"), System.Drawing.Image)
        Me.MetronomeBeatsPosPic.Location = New System.Drawing.Point(274, 33)
        Me.MetronomeBeatsPosPic.Name = "MetronomeBeatsPosPic"
        Me.MetronomeBeatsPosPic.Size = New System.Drawing.Size(24, 24)
        Me.MetronomeBeatsPosPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeBeatsPosPic.TabIndex = 19
        Me.MetronomeBeatsPosPic.TabStop = False
        '
        'MetronomeNotesPic
        '
        Me.MetronomeNotesPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeNotesPic.Image = CType(resources.GetObject("MetronomeNotesPic.Image"), System.Drawing.Image)
        Me.MetronomeNotesPic.Location = New System.Drawing.Point(360, 16)
        Me.MetronomeNotesPic.Name = "MetronomeNotesPic"
        Me.MetronomeNotesPic.Size = New System.Drawing.Size(136, 72)
        Me.MetronomeNotesPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeNotesPic.TabIndex = 3
        Me.MetronomeNotesPic.TabStop = False
        '
        'MetronomeBeatsPic
        '
        Me.MetronomeBeatsPic.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeBeatsPic.Image = CType(resources.GetObject("MetronomeBeatsPic.Image"), System.Drawing.Image)
        Me.MetronomeBeatsPic.Location = New System.Drawing.Point(220, 16)
        Me.MetronomeBeatsPic.Name = "MetronomeBeatsPic"
        Me.MetronomeBeatsPic.Size = New System.Drawing.Size(136, 72)
        Me.MetronomeBeatsPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeBeatsPic.TabIndex = 3
        Me.MetronomeBeatsPic.TabStop = False
        '
        'MetronomeFirstPic
        '
        Me.MetronomeFirstPic.BackColor = System.Drawing.Color.Black
        Me.MetronomeFirstPic.Image = CType(resources.GetObject("MetronomeFirstPic.Image"), System.Drawing.Image)
        Me.MetronomeFirstPic.Location = New System.Drawing.Point(80, 16)
        Me.MetronomeFirstPic.Name = "MetronomeFirstPic"
        Me.MetronomeFirstPic.Size = New System.Drawing.Size(136, 72)
        Me.MetronomeFirstPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MetronomeFirstPic.TabIndex = 3
        Me.MetronomeFirstPic.TabStop = False
        '
        'MetronomeChk
        '
        Me.MetronomeChk.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetronomeChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.MetronomeChk.Location = New System.Drawing.Point(17, 58)
        Me.MetronomeChk.Name = "MetronomeChk"
        Me.MetronomeChk.Size = New System.Drawing.Size(57, 24)
        Me.MetronomeChk.TabIndex = 2
        Me.MetronomeChk.Text = "On"
        Me.MetronomeChk.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(260, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Beats:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(109, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "First Beat:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Metronome:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MetronomeNotesChk
        '
        Me.MetronomeNotesChk.AutoSize = True
        Me.MetronomeNotesChk.BackColor = System.Drawing.Color.Transparent
        Me.MetronomeNotesChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MetronomeNotesChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.MetronomeNotesChk.Location = New System.Drawing.Point(394, 0)
        Me.MetronomeNotesChk.Name = "MetronomeNotesChk"
        Me.MetronomeNotesChk.Size = New System.Drawing.Size(71, 20)
        Me.MetronomeNotesChk.TabIndex = 22
        Me.MetronomeNotesChk.Text = "Notes:"
        Me.MetronomeNotesChk.UseVisualStyleBackColor = False
        '
        'ScaleTypePopPnl
        '
        Me.ScaleTypePopPnl.BackgroundImage = CType(resources.GetObject("ScaleTypePopPnl.BackgroundImage"), System.Drawing.Image)
        Me.ScaleTypePopPnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScaleTypePopPnl.Controls.Add(Me.CloseScaleTypePop)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsSubDivDnBtnPic)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsSubDivUpBtnPic)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsPerBarDnBtnPic)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsSubDivLbl)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsPerBarUpBtnPic)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleBeatsPerBarLbl)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleTypeSecondsOpn)
        Me.ScaleTypePopPnl.Controls.Add(Me.Label13)
        Me.ScaleTypePopPnl.Controls.Add(Me.Label12)
        Me.ScaleTypePopPnl.Controls.Add(Me.ScaleTypeBeatOpn)
        Me.ScaleTypePopPnl.Controls.Add(Me.Label11)
        Me.ScaleTypePopPnl.Location = New System.Drawing.Point(77, 412)
        Me.ScaleTypePopPnl.Name = "ScaleTypePopPnl"
        Me.ScaleTypePopPnl.Size = New System.Drawing.Size(280, 90)
        Me.ScaleTypePopPnl.TabIndex = 25
        Me.ScaleTypePopPnl.Visible = False
        '
        'CloseScaleTypePop
        '
        Me.CloseScaleTypePop.BackColor = System.Drawing.Color.Transparent
        Me.CloseScaleTypePop.Image = CType(resources.GetObject("CloseScaleTypePop.Image"), System.Drawing.Image)
        Me.CloseScaleTypePop.Location = New System.Drawing.Point(260, 0)
        Me.CloseScaleTypePop.Name = "CloseScaleTypePop"
        Me.CloseScaleTypePop.Size = New System.Drawing.Size(20, 20)
        Me.CloseScaleTypePop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseScaleTypePop.TabIndex = 20
        Me.CloseScaleTypePop.TabStop = False
        '
        'ScaleBeatsSubDivDnBtnPic
        '
        Me.ScaleBeatsSubDivDnBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsSubDivDnBtnPic.Image = CType(resources.GetObject("ScaleBeatsSubDivDnBtnPic.Image"), System.Drawing.Image)
        Me.ScaleBeatsSubDivDnBtnPic.Location = New System.Drawing.Point(197, 69)
        Me.ScaleBeatsSubDivDnBtnPic.Name = "ScaleBeatsSubDivDnBtnPic"
        Me.ScaleBeatsSubDivDnBtnPic.Size = New System.Drawing.Size(26, 15)
        Me.ScaleBeatsSubDivDnBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScaleBeatsSubDivDnBtnPic.TabIndex = 10
        Me.ScaleBeatsSubDivDnBtnPic.TabStop = False
        '
        'ScaleBeatsSubDivUpBtnPic
        '
        Me.ScaleBeatsSubDivUpBtnPic.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsSubDivUpBtnPic.Image = CType(resources.GetObject("ScaleBeatsSubDivUpBtnPic.Image"), System.Drawing.Image)
        Me.ScaleBeatsSubDivUpBtnPic.Location = New System.Drawing.Point(197, 49)
        Me.ScaleBeatsSubDivUpBtnPic.Name = "ScaleBeatsSubDivUpBtnPic"
        Me.ScaleBeatsSubDivUpBtnPic.Size = New System.Drawing.Size(26, 15)
        Me.ScaleBeatsSubDivUpBtnPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ScaleBeatsSubDivUpBtnPic.TabIndex = 11
        Me.ScaleBeatsSubDivUpBtnPic.TabStop = False
        '
        'ScaleBeatsSubDivLbl
        '
        Me.ScaleBeatsSubDivLbl.AutoSize = True
        Me.ScaleBeatsSubDivLbl.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsSubDivLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleBeatsSubDivLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ScaleBeatsSubDivLbl.Location = New System.Drawing.Point(150, 57)
        Me.ScaleBeatsSubDivLbl.Name = "ScaleBeatsSubDivLbl"
        Me.ScaleBeatsSubDivLbl.Size = New System.Drawing.Size(44, 20)
        Me.ScaleBeatsSubDivLbl.TabIndex = 3
        Me.ScaleBeatsSubDivLbl.Text = "1/99"
        '
        'ScaleBeatsPerBarLbl
        '
        Me.ScaleBeatsPerBarLbl.AutoSize = True
        Me.ScaleBeatsPerBarLbl.BackColor = System.Drawing.Color.Transparent
        Me.ScaleBeatsPerBarLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleBeatsPerBarLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ScaleBeatsPerBarLbl.Location = New System.Drawing.Point(44, 57)
        Me.ScaleBeatsPerBarLbl.Name = "ScaleBeatsPerBarLbl"
        Me.ScaleBeatsPerBarLbl.Size = New System.Drawing.Size(29, 20)
        Me.ScaleBeatsPerBarLbl.TabIndex = 3
        Me.ScaleBeatsPerBarLbl.Text = "99"
        '
        'ScaleTypeSecondsOpn
        '
        Me.ScaleTypeSecondsOpn.AutoSize = True
        Me.ScaleTypeSecondsOpn.BackColor = System.Drawing.Color.Transparent
        Me.ScaleTypeSecondsOpn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ScaleTypeSecondsOpn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ScaleTypeSecondsOpn.Location = New System.Drawing.Point(163, 2)
        Me.ScaleTypeSecondsOpn.Name = "ScaleTypeSecondsOpn"
        Me.ScaleTypeSecondsOpn.Size = New System.Drawing.Size(86, 20)
        Me.ScaleTypeSecondsOpn.TabIndex = 0
        Me.ScaleTypeSecondsOpn.TabStop = True
        Me.ScaleTypeSecondsOpn.Text = "Seconds"
        Me.ScaleTypeSecondsOpn.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(142, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 16)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Beat sub Div."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(23, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Beats per Bar"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ScaleTypeBeatOpn
        '
        Me.ScaleTypeBeatOpn.AutoSize = True
        Me.ScaleTypeBeatOpn.BackColor = System.Drawing.Color.Transparent
        Me.ScaleTypeBeatOpn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ScaleTypeBeatOpn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ScaleTypeBeatOpn.Location = New System.Drawing.Point(65, 2)
        Me.ScaleTypeBeatOpn.Name = "ScaleTypeBeatOpn"
        Me.ScaleTypeBeatOpn.Size = New System.Drawing.Size(86, 20)
        Me.ScaleTypeBeatOpn.TabIndex = 0
        Me.ScaleTypeBeatOpn.TabStop = True
        Me.ScaleTypeBeatOpn.Text = "Bar/Beat"
        Me.ScaleTypeBeatOpn.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Scale:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'HiddenPanelForTopPanel
        '
        Me.HiddenPanelForTopPanel.BackColor = System.Drawing.Color.Purple
        Me.HiddenPanelForTopPanel.Controls.Add(Me.SwitchDispBarPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.SwitchDispTimePic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.PlayLoopPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.MetronomeOffPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.PlayAllPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.MetronomeOnPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.PlayLoopNotPic)
        Me.HiddenPanelForTopPanel.Controls.Add(Me.PlaySelectedPic)
        Me.HiddenPanelForTopPanel.Location = New System.Drawing.Point(428, 587)
        Me.HiddenPanelForTopPanel.Name = "HiddenPanelForTopPanel"
        Me.HiddenPanelForTopPanel.Size = New System.Drawing.Size(372, 86)
        Me.HiddenPanelForTopPanel.TabIndex = 26
        Me.HiddenPanelForTopPanel.Visible = False
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1166, 694)
        Me.Controls.Add(Me.HiddenPanelForTopPanel)
        Me.Controls.Add(Me.ScaleTypePopPnl)
        Me.Controls.Add(Me.MetronomePopPnl)
        Me.Controls.Add(Me.TopSingerPanel)
        Me.Controls.Add(Me.ThemeColorPanel)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.TopBeatEditPanel)
        Me.Controls.Add(Me.TopTrackPanel)
        Me.Controls.Add(Me.MagicBtnPic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "MainFrm"
        Me.Text = "IxbeLio Songster"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopTrackPanel.ResumeLayout(False)
        Me.TopBeatEditPanel.ResumeLayout(False)
        CType(Me.BeatBackBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThemeColorPanel.ResumeLayout(False)
        Me.ThemeColorPanel.PerformLayout()
        CType(Me.ThemeHueTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeBrightTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThemeColorTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopSingerPanel.ResumeLayout(False)
        CType(Me.TempoMinusBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempoPlusBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempoDnBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempoUpBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleTypeBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopPanelDivider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoOverlayPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AboutBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaySelectBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayLoopBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayStopBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveWaveBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpenSourceWaveBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopPanelDivider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopPanelDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileThemeBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSaveAsBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSaveBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileOpenBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileNewBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HilightPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagicBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeFirstPosPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleBeatsPerBarDnBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleBeatsPerBarUpBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Metronome2Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchDispBarPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayLoopPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayLoopNotPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayAllPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlaySelectedPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SwitchDispTimePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeOnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeOffPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetronomePopPnl.ResumeLayout(False)
        Me.MetronomePopPnl.PerformLayout()
        CType(Me.MetronomeNotesOffPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloseMetronomePop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeNotesPosPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeBeatsPosPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeNotesPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeBeatsPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MetronomeFirstPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScaleTypePopPnl.ResumeLayout(False)
        Me.ScaleTypePopPnl.PerformLayout()
        CType(Me.CloseScaleTypePop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleBeatsSubDivDnBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleBeatsSubDivUpBtnPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HiddenPanelForTopPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
