''' <summary>
''' The singer view's toolbar, popups and margins, through MainFrm's handlers and the engine
''' stand-in beneath them.
''' </summary>
Public Class SingerToolbarTests

    ''' <summary>
    ''' Set by SetUp, and set again when a test restarts the program.
    ''' </summary>
    Private Frm As MainFrm

    ''' <summary>
    ''' Every test starts as a returning user with the Songster choice, so the singer view is
    ''' showing, and TearDown shuts down and drops the default forms.
    ''' </summary>
    <SetUp>
    Public Sub OpenMainWindow()
        Frm = Start()
    End Sub

    <TearDown>
    Public Sub CloseMainWindow()
        Finish()
    End Sub

    <Test>
    Public Sub LoopAndPlaySelectedTogglesChangeTheirIcon()
        ' The engine answers 1 while looping is on. A click must flip that to 2, or back to 1, and
        ' swap the button image to match; the play-selected toggle below works the same way with
        ' its own command and images.
        Dim LoopWasOn = SingerIconCommands(3, 2) = 1
        Raise(Frm.PlayLoopBtnPic, "Click")
        Assert.That(SingerIconCommands(3, 2), [Is].EqualTo(If(LoopWasOn, 2, 1)))
        Assert.That(Frm.PlayLoopBtnPic.Image, [Is].SameAs(If(LoopWasOn, Frm.PlayLoopNotPic.Image, Frm.PlayLoopPic.Image)))

        Dim SelectedWasOn = SingerIconCommands(4, 2) = 1
        Raise(Frm.PlaySelectBtnPic, "Click")
        Assert.That(SingerIconCommands(4, 2), [Is].EqualTo(If(SelectedWasOn, 2, 1)))
        Assert.That(Frm.PlaySelectBtnPic.Image, [Is].SameAs(If(SelectedWasOn, Frm.PlayAllPic.Image, Frm.PlaySelectedPic.Image)))
    End Sub

    <Test>
    Public Sub TempoStepsAndTypedValuesReachTheEngine()
        Dim Tempo As Single
        ' Starting from 100, plus and minus step by 1 and up and down by 5, giving 101, 106, 105
        ' and then 100 again.
        TempoPerValue = 100
        For Each Press In {(Frm.TempoPlusBtnPic, 101.0F), (Frm.TempoUpBtnPic, 106.0F), (Frm.TempoMinusBtnPic, 105.0F), (Frm.TempoDnBtnPic, 100.0F)}
            ' Each press raises MouseDown and then MouseUp on the button, as a user's click would.
            Raise(Press.Item1, "MouseDown", MouseAt(1, 1))
            Raise(Press.Item1, "MouseUp", MouseAt(1, 1))
            GetTempo(Tempo)
            Assert.That(Tempo, [Is].EqualTo(Press.Item2))
            Assert.That(Frm.TempoLbl.Text, [Is].EqualTo(Press.Item2.ToString))
        Next

        ' The input box is a plain form; typed values are clamped to 5..1000.
        For Each Typed In {("5000", 1000.0F), ("2", 5.0F)}
            ' Answering(Of Form) matches only a window of exactly type Form, so the program's own
            ' windows, which are derived types, are passed over.
            Answering(Of Form)(Sub(F)
                                   F.Controls.OfType(Of TextBox).First.Text = Typed.Item1
                                   F.Controls.OfType(Of Button).First(Function(B) B.Text = "OK").PerformClick()
                               End Sub,
                Sub() Raise(Frm.TempoLbl, "Click"))
            GetTempo(Tempo)
            Assert.That(Tempo, [Is].EqualTo(Typed.Item2))
        Next
    End Sub

    <Test>
    Public Sub ScalePopupShowsTheEnginesAnswers()
        ' Four beats a bar and two divisions a beat are set before the popup opens, so its labels
        ' must read them back from the engine.
        SingerIconCommands(6, 4)
        SingerIconCommands(7, 2)
        Raise(Frm.ScaleTypeBtnPic, "Click")
        Assert.That(Frm.ScaleTypePopPnl.Visible)
        Assert.That(Frm.ScaleBeatsPerBarLbl.Text, [Is].EqualTo("4"))

        Raise(Frm.ScaleBeatsPerBarUpBtnPic, "Click")
        Assert.That(Frm.ScaleBeatsPerBarLbl.Text, [Is].EqualTo("5"))
        ' The subdivision never goes below 1.
        For Each Shown In {"1/1", "1/1"}
            ' From 2, two down presses show 1/1 each time, so the up press afterwards makes it 2,
            ' which the call with 0 returns.
            Raise(Frm.ScaleBeatsSubDivDnBtnPic, "Click")
            Assert.That(Frm.ScaleBeatsSubDivLbl.Text, [Is].EqualTo(Shown))
        Next
        Raise(Frm.ScaleBeatsSubDivUpBtnPic, "Click")
        Assert.That(SingerIconCommands(7, 0), [Is].EqualTo(2))

        ' The seconds scale shows the play positions with seconds in brackets.
        Frm.ScaleTypeSecondsOpn.Checked = True
        ' With the seconds option checked, the engine answers 1 for scale command 5; the beat
        ' option gives 2.
        Assert.That(SingerIconCommands(5, 2), [Is].EqualTo(1))
        Assert.That(Frm.PlayStartPositionLbl.Text, Does.EndWith(")"))
        Frm.ScaleTypeBeatOpn.Checked = True
        Assert.That(SingerIconCommands(5, 2), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub PointerAndPlayScaleMovesShowInTheReadouts()
        ' Eight pixels a division, four divisions a beat and four beats a bar.
        SingerIconCommands(5, 0)
        SingerIconCommands(6, 4)
        SingerIconCommands(7, 4)
        ' X 36 is division 4, which is beat 1, division 0 of bar 0, shown one-based as 1 : 2 : 1.
        Raise(Forms._SingerFrm.SingerDisplayDxPicBox, "MouseMove", MouseAt(36, 10))
        Assert.That(Frm.CursorPositionLbl.Text, [Is].EqualTo("1 : 2 : 1"))
        ' Dragging on the play scale from 136 to 336 gives divisions 17 and 42, that is bar 1 beat
        ' 0 division 1 and bar 2 beat 2 division 2, shown one-based.
        Raise(Forms._SingerFrm.SingerPlayScaleDxPicBox, "MouseDown", MouseAt(136, 5))
        Raise(Forms._SingerFrm.SingerPlayScaleDxPicBox, "MouseUp", MouseAt(336, 5))
        Assert.That(Frm.PlayStartPositionLbl.Text, [Is].EqualTo("2 : 1 : 2"))
        Assert.That(Frm.PlayEndPositionLbl.Text, [Is].EqualTo("3 : 3 : 3"))
    End Sub

    <Test>
    Public Sub MetronomeSwitchAndGridClickReachTheEngine()
        ' The metronome starts off, so the popup's check box must open unchecked and turning it on
        ' must reach the engine.
        SetMetronomeOn(0)
        Raise(Frm.MetronomeBtnPic, "Click")
        Assert.That(Frm.MetronomePopPnl.Visible And Not Frm.MetronomeChk.Checked)
        Frm.MetronomeChk.Checked = True
        Assert.That(GetMetronomeOn(), [Is].EqualTo(1))
        Assert.That(Frm.MetronomeBtnPic.Image, [Is].SameAs(Frm.MetronomeOnPic.Image))

        ' 16-pixel cells inside a 4-pixel margin; a click in the margin is ignored.
        Raise(Frm.MetronomeBeatsPic, "MouseClick", MouseAt(37, 21))
        Raise(Frm.MetronomeBeatsPic, "MouseClick", MouseAt(3, 21))
        ' X gives (37 - 4) \ 16 = 2 and Y gives (21 - 4) \ 16 = 1; the click at X 3 changes
        ' nothing, so the pair stays 2 and 1 and the marker sits at 2 × 16 and 1 × 16.
        Assert.That({MetronomePositions(1, 0), MetronomePositions(1, 1)}, [Is].EqualTo({2, 1}))
        Assert.That(Frm.MetronomeBeatsPosPic.Location, [Is].EqualTo(New Point(32, 16)))

        Frm.MetronomeChk.Checked = False
        Assert.That(GetMetronomeOn(), [Is].EqualTo(0))
        Raise(Frm.MetronomeBtnPic, "Click")
        Assert.That(Frm.MetronomePopPnl.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub ThemeStepsWrapAndTheStoredThemeComesBackAtStart()
        Dim ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright As Integer
        ' With the engine at theme 0, previous wraps to the label 4 and next returns to 1, so the
        ' labels run one above the stored number, and the last previous press stores 3.
        SetThemeImageNumber(0, 0, 0, 0)
        Raise(Frm.FileThemeBtnPic, "Click")
        Frm.PrvThemeBtn.PerformClick()
        Assert.That(Frm.ThemeNumberLbl.Text, [Is].EqualTo("4"))
        Frm.NxtThemeBtn.PerformClick()
        Assert.That(Frm.ThemeNumberLbl.Text, [Is].EqualTo("1"))
        Frm.PrvThemeBtn.PerformClick()
        Assert.That(AppRegRoot.GetValue("CurrentThemeNo"), [Is].EqualTo("3"))
        Frm.ThemeColorCloseBtn.PerformClick()

        ' The engine is reset after shutdown, so theme 3 at the next start can only come from the
        ' registry value that ApplicationStartup reads.
        Finish()
        SetThemeImageNumber(0, 0, 0, 0)
        Frm = Start()
        GetThemeImageNumber(ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright)
        Assert.That(ThemeNo, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub DemoLockedButtonTakesThePointerAndShowsTheDemoWindow()
        ' The transparent panel and, once the pointer is on the button, the hover frame are both
        ' stacked in front of it. A hidden control takes no pointer, so it is skipped.
        Dim Button = Frm.FileNewBtnPic, Shown As Integer
        ' Location is in TopSingerPanel's coordinates, so Centre is the button's middle as the
        ' panel's hit test sees it.
        Dim Centre = Button.Location + New Size(Button.Width \ 2, Button.Height \ 2)
        Raise(Button, "MouseEnter")
        Dim Hit = Frm.TopSingerPanel.GetChildAtPoint(Centre, GetChildAtPointSkip.Invisible)
        Assert.That(Hit, [Is].SameAs(Button))

        Dim ClickShowingDemo = Sub(Target As Control)
                                   Answering(Of DemoFrm)(Sub(F)
                                                             Shown += 1
                                                             F.OK_Button.PerformClick()
                                                         End Sub,
                                       Sub() Raise(Target, "Click"))
                               End Sub
        ClickShowingDemo(Hit)
        ' The click put the demo overlay on the button; a click on it shows the demo window again.
        ClickShowingDemo(Button.GetChildAtPoint(New Point(Button.Width \ 2, Button.Height \ 2)))
        ' The second target was looked up in the button's own coordinates, and a count of two
        ' means that each click opened the demo window once.
        Assert.That(Shown, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub DemoWindowLinkGoesToTheDesktopsOpener()
        ' A stand-in opener, first on PATH, that records the address it is given.
        Dim Bin = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim Opened = IO.Path.Combine(Bin, "opened"), OldPath = Environment.GetEnvironmentVariable("PATH")
        ' The script writes to a .part file and then renames it, so the test never reads a
        ' half-written address; echo adds the trailing line feed the assertion expects.
        IO.File.WriteAllText(IO.Path.Combine(Bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & Opened & ".part && mv " & Opened & ".part " & Opened & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(Bin, "xdg-open")).WaitForExit()
        ' With the directory first on PATH, this script is the xdg-open that Process.Start finds.
        Environment.SetEnvironmentVariable("PATH", Bin & ":" & OldPath)
        Try
            Dim Link = Forms.DemoFrm.IxbeLioLnkLbl
            Raise(Link, "LinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
            ' The opener runs as a separate process, so messages are pumped until its file appears
            ' or ten seconds pass.
            Assert.That(PumpUntil(Function() IO.File.Exists(Opened)))
            Assert.That(IO.File.ReadAllText(Opened), [Is].EqualTo("https://ixbelio.example/songster/app.php?caller=demoapp" & vbLf))
        Finally
            Environment.SetEnvironmentVariable("PATH", OldPath)
            IO.Directory.Delete(Bin, True)
        End Try
    End Sub

    <Test>
    Public Sub MarginRowsChangeTheView()
        Dim Margin = Forms._SingerFrm.SingerMarginDxPicBox
        ' Hovering at Y 65 must set the margin's tool tip for that row.
        Raise(Margin, "MouseMove", MouseAt(5, 65))
        Assert.That(Forms._SingerFrm.SingerToolTip.GetToolTip(Margin), [Is].EqualTo("Pitch On/Off"))

        ' The help row opens the Play help page.
        Dim Page As String = Nothing
        Answering(Of HelpFrm)(Sub(F)
                                  Page = F.IndexListView.SelectedItems(0).Text
                                  F.Close()
                              End Sub,
            Sub() Raise(Margin, "MouseUp", MouseAt(5, 35)))
        Assert.That(Page, [Is].EqualTo("Play"))

        ' The top row of the singer margin switches to the track view and hides the singer margin.
        Raise(Margin, "MouseUp", MouseAt(5, 5))
        Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.TracksEdit))
        Assert.That(Frm.TopTrackPanel.Visible And Not Margin.Visible)

        Raise(Forms._TracksFrm.TracksMarginDxPicBox, "MouseUp", MouseAt(5, 5))
        Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.EditBeat))
        Assert.That(Forms._BeatsEditFrm.EditBeatDxPicBox.Visible)

        ' The tracks margin is visible only in track mode, so the mode is set back directly before
        ' its second row is tried.
        SetMainFormMainMode(MainModeEnum.TracksEdit)
        ' Y 35, the help row in the singer margin, here switches from the tracks view back to the
        ' singer.
        Raise(Forms._TracksFrm.TracksMarginDxPicBox, "MouseUp", MouseAt(5, 35))
        Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.Singer))
        Assert.That(Margin.Visible)
    End Sub

End Class
