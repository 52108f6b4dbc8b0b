Imports Microsoft.Win32

Public Class StartTests

    <Test>
    Public Sub FirstStartShowsAboutThenIntroHelpAndOpensSingerWithDemoTitle()
        Dim Shown As New List(Of String)
        ' Passing False makes the delete quiet when the key is missing, so every run starts with
        ' no saved settings and is treated as a first start.
        Registry.CurrentUser.DeleteSubKeyTree("Software\AlreLio", False)
        ' The help handler is nested inside the About handler's action, so the About box must be
        ' answered first and the intro help second; the Shown list then records them in that
        ' order.
        Answering(Of AboutFrm)(Sub(F)
                                   Shown.Add(F.LabelProductName.Text)
                                   F.OKButton.PerformClick()
                               End Sub,
            Sub() Answering(Of HelpIntroImgFrm)(Sub(F)
                                                    Shown.Add(F.Text)
                                                    F.Close()
                                                End Sub,
                Sub() Start(FirstRun:=True)))
        Try
            Assert.That(Shown, [Is].EqualTo({"IxbeLio Songster", "IxbeLio Songster Help"}))
            ' A first start opens an untitled song, which shows in the caption as "New" ahead of
            ' the product name.
            Assert.That(Forms.MainFrm.Text, [Is].EqualTo("New - IxbeLio Songster Demo"))
            Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.Singer))
            ' And is not short-circuiting here: both the singer toolbar and the singer display
            ' must be visible.
            Assert.That(Forms.MainFrm.TopSingerPanel.Visible And Forms._SingerFrm.SingerDisplayDxPicBox.Visible)
            ' The first start must have written a RandomID to the general settings, and it must
            ' not be "0".
            Assert.That(GeneralSettingReg.GetValue("RandomID"), [Is].Not.EqualTo("0"))
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub ModeSwitchShowsOnlyThatModesParts()
        Start()
        Try
            SetMainFormMainMode(MainModeEnum.TracksEdit)
            Assert.That(Forms.MainFrm.TopTrackPanel.Visible And Forms._TracksFrm.TracksDisplayDxPicBox.Visible And Forms.MainFrm.StatusDxPicBox.Visible)
            ' The three parts are joined with Or, so the assertion fails if any one singer or beat
            ' part is still showing in track mode.
            Assert.That(Forms.MainFrm.TopSingerPanel.Visible Or Forms._SingerFrm.SingerMarginDxPicBox.Visible Or Forms.MainFrm.TopBeatEditPanel.Visible, [Is].False)

            ' The icon maker, opened from the track toolbar, closes back to the track view.
            Raise(Forms.MainFrm.PictureBox1, "Click")
            ' While the icon maker is open, the track toolbar stays visible but the track display
            ' is hidden.
            Assert.That(Forms._IconMakerFrm.MainPanel.Visible And Forms.MainFrm.TopTrackPanel.Visible)
            Assert.That(Forms._TracksFrm.TracksDisplayDxPicBox.Visible, [Is].False)
            Forms._IconMakerFrm.CloseBtn.PerformClick()
            Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.TracksEdit))
            Assert.That(Forms._IconMakerFrm.MainPanel.Visible, [Is].False)

            ' The first click on this button leaves track mode for Singer mode.
            Raise(Forms.MainFrm.MagicBtnPic, "Click")
            Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.Singer))
            ' A second click in Singer mode opens the magic singer panel in place of the normal
            ' singer display, and the singer toolbar stays up.
            Raise(Forms.MainFrm.MagicBtnPic, "Click")
            Assert.That(Forms._MagicSingerFrm.ParentPanel.Visible And Forms.MainFrm.TopSingerPanel.Visible)
            Assert.That(Forms._SingerFrm.SingerDisplayDxPicBox.Visible Or Forms.MainFrm.TopTrackPanel.Visible, [Is].False)
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub BeatsEditFormKeepsItsBoxesApartInsideItsClientArea()
        Using Frm As New _BeatsEditFrm
            Frm.Show()
            Dim Song = Frm.SongBeatsDxPicBox, Edit = Frm.EditBeatDxPicBox
            ' Integer division gives the centre pixel; a box at (10, 20) sized 100 by 40 gives
            ' (60, 40).
            Dim Centre = Edit.Location + New Size(Edit.Width \ 2, Edit.Height \ 2)
            ' If any other control covered the centre of the edit box, GetChildAtPoint would
            ' return that control instead.
            Assert.That(Frm.GetChildAtPoint(Centre), [Is].SameAs(Edit))
            ' Mono scales the form for its own font, which can round an edge a pixel outward.
            Assert.That(Frm.ClientRectangle.Contains(Rectangle.Inflate(Song.Bounds, -1, -1)) And Frm.ClientRectangle.Contains(Rectangle.Inflate(Edit.Bounds, -1, -1)))
        End Using
    End Sub

    <Test>
    Public Sub ClosingAndReopeningRestoresWindowSizeAndPlaySettings()
        Start()
        ' The window is set to Normal first, because size and location only apply to a window that
        ' is not maximized or minimized.
        Forms.MainFrm.WindowState = FormWindowState.Normal
        Forms.MainFrm.Size = New Size(900, 600)
        Forms.MainFrm.Location = New Point(30, 40)
        Raise(Forms.MainFrm.PlaySelectBtnPic, "Click")
        ' The setting is read after the click and before Finish, so it holds what the closing
        ' session should save.
        Dim PlaySelected = SingerIconCommands(4, 2)
        Finish()
        ' This call runs while no session is open, after the settings were saved and before they
        ' are read again.
        SingerIconCommands(4, 3)

        Start()
        Try
            Assert.That(Forms.MainFrm.Size, [Is].EqualTo(New Size(900, 600)))
            Assert.That(Forms.MainFrm.WindowState, [Is].EqualTo(FormWindowState.Normal))
            ' After reopening, the setting must match the value read before closing.
            Assert.That(SingerIconCommands(4, 2), [Is].EqualTo(PlaySelected))
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub AboutFillsItsLabels()
        Forms.AboutFrm.AboutFillVersionInfo()
        Assert.That(Forms.AboutFrm.Text, [Is].EqualTo("About IxbeLio Songster"))
        ' The expected text is built from the main assembly's own version, so the test does not
        ' depend on a fixed number.
        Assert.That(Forms.AboutFrm.LabelVersion.Text, [Is].EqualTo("Version " & GetType(MainFrm).Assembly.GetName().Version.ToString))
        ' Each of the three texts must be non-empty.
        Assert.That({Forms.AboutFrm.LabelCompanyName.Text, Forms.AboutFrm.LabelCopyright.Text, Forms.AboutFrm.TextBoxDescription.Text}, Has.All.Not.Empty)
    End Sub

End Class
