''' <summary>
''' What a Debug build reaches through DebugFrm: the four screens, the beats panel, the test
''' window and the metronome window.
''' </summary>
Public Class DebugBuildTests

    ''' <summary>
    ''' Each case runs a whole start and shutdown: Choose answers the debug chooser, Mode is the
    ''' mode ApplicationStartup must leave, and Shown checks a part that SetMainFormMainMode makes
    ''' visible only in that mode.
    ''' </summary>
    <Test>
    Public Sub ChooserResultsOpenTheirScreens()
        Dim MetronomeShown As Boolean
        Dim Cases As (Choose As Action(Of DebugFrm), Mode As MainModeEnum, Shown As Func(Of Boolean))() = {
            (Sub(F)
                 ' In the first case the metronome window is opened from the chooser and closed as
                 ' soon as it appears, before TrackBtn makes the choice; the flag it sets is
                 ' checked only after the loop.
                 Answering(Of MetronomeFrm)(Sub(M)
                                                MetronomeShown = True
                                                M.Close()
                                            End Sub,
                     Sub() F.MetronomeBtn.PerformClick())
                 F.TrackBtn.PerformClick()
             End Sub, MainModeEnum.TracksEdit, Function() Forms._TracksFrm.TracksDisplayDxPicBox.Visible),
            (Sub(F) F.BeatsBtn.PerformClick(), MainModeEnum.MyBeats, Function() Forms._BeatsLocalFrm.MainPanel.Visible),
            (Sub(F) F.TestBtn.PerformClick(), MainModeEnum.TestWindow, Function() Forms.TestContainerFrm.Visible),
            (Sub(F) F.SongsterBtn.PerformClick(), MainModeEnum.Singer, Function() Forms._SingerFrm.SingerDisplayDxPicBox.Visible),
            (Sub(F) F.Close(), MainModeEnum.Singer, Function() Forms.MainFrm.TopSingerPanel.Visible)}
        For Each Choice In Cases
            Start(Choice.Choose)
            ' Finish runs even when an assertion fails, so the next case's Start builds new
            ' default forms instead of reusing this run's.
            Try
                Assert.That(CurrentMainMode, [Is].EqualTo(Choice.Mode))
                Assert.That(Choice.Shown())
            Finally
                Finish()
            End Try
        Next
        Assert.That(MetronomeShown)
    End Sub

    <Test>
    Public Sub BeatsPanelEncThenDecGivesBackTheText()
        Start(Sub(F) F.BeatsBtn.PerformClick())
        Try
            With Forms._BeatsLocalFrm
                .SrcTxt.Text = "Beat 1"
                .EncBtn.PerformClick()
                Assert.That(.ReceiveTxt.Text, [Is].Not.EqualTo("Beat 1"))
                .DecBtn.PerformClick()
                ' The number after the line break matches the text's length: 6 for Beat 1 here, 0
                ' for the empty box below.
                Assert.That(.DecTxt.Text, [Is].EqualTo("Beat 1" & vbNewLine & "6"))

                .ReceiveTxt.Text = ""
                .DecBtn.PerformClick()
                Assert.That(.DecTxt.Text, [Is].EqualTo(vbNewLine & "0"))
            End With
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub WebAddBeatShowsTheUploadWindowThenTheServersAnswer()
        Dim Palette As Bitmap = Nothing, Picker As Bitmap = Nothing
        Start(Sub(F) F.BeatsBtn.PerformClick())
        Try
            ' The window's images are copied while it is still open, before OK is pressed, and the
            ' pixel checks then run on those copies.
            Answering(Of UploadBeatFrm)(Sub(F)
                                            Raise(F.ColorPickerPicBox, "Click")
                                            Palette = New Bitmap(F.ColorPaletteAnglePicBox.Image)
                                            Picker = New Bitmap(F.ColorPickerPicBox.Image)
                                            F.OKButton.PerformClick()
                                        End Sub,
                Sub() Forms._BeatsLocalFrm.WebAddBeatBtn.PerformClick())
            ' A hue ramp inside the palette's indent, and a square starting red inside the picker's.
            Assert.That(Palette.GetPixel(80, 10).ToArgb, [Is].EqualTo(Color.Cyan.ToArgb))
            Assert.That(Palette.GetPixel(2, 10).A, [Is].EqualTo(0))
            Assert.That(Picker.GetPixel(20, 20).ToArgb, [Is].EqualTo(Color.Red.ToArgb))
            Assert.That(Forms._BeatsLocalFrm.DecTxt.Text, Does.Contain("not sent"))
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub BeatsPanelCloseGoesToTheTrackView()
        Start(Sub(F) F.BeatsBtn.PerformClick())
        Try
            Forms._BeatsLocalFrm.CloseBtn.PerformClick()
            Assert.That(CurrentMainMode, [Is].EqualTo(MainModeEnum.TracksEdit))
            Assert.That(Forms._TracksFrm.TracksDisplayDxPicBox.Visible And Not Forms._BeatsLocalFrm.MainPanel.Visible)
        Finally
            Finish()
        End Try
    End Sub

    <Test>
    Public Sub TestWindowDrawsBothChannelsOfAWave()
        ' 2000 stereo frames: a loud square wave on the left, silence on the right.
        Dim WavePath = IO.Path.GetTempFileName()
        Using Writer As New IO.BinaryWriter(IO.File.Create(WavePath))
            Writer.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            ' The RIFF size counts everything after this field: 4 bytes for WAVE, 24 for the fmt
            ' chunk and 8 for the data header make 36, plus 8000 bytes of samples, which are 2000
            ' frames of two 16-bit values.
            Writer.Write(36 + 8000)
            Writer.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            ' Each field is a little-endian Int32: fmt size 16, then format 1 (PCM) with 2
            ' channels packed into &H20001, the 44100 rate, the byte rate for 4-byte frames, and
            ' block align 4 with 16 bits packed into &H100004.
            For Each Field In {16, &H20001, 44100, 44100 * 4, &H100004}
                Writer.Write(Field)
            Next
            Writer.Write(Text.Encoding.ASCII.GetBytes("data"))
            Writer.Write(8000)
            For Frame = 0 To 1999
                ' The left sample flips every ten frames, which gives a 20-frame square wave at
                ' plus and minus 30000.
                Writer.Write(CShort(If(Frame Mod 20 < 10, 30000, -30000)))
                Writer.Write(CShort(0))
            Next
        End Using

        Start(Sub(F) F.TestBtn.PerformClick())
        Try
            With Forms.TestContainerFrm
                .SelWavFileLbl.Text = WavePath
                .LoadWavBtn.PerformClick()
                ' The scroll bar's range must equal the 2000 frames that were read.
                Assert.That(.HScrollBar1.Maximum, [Is].EqualTo(2000))
                Dim Left = CType(.WaveFormLPic.Image, Bitmap), Right = CType(.WaveFormRPic.Image, Bitmap)
                ' A row counts as drawn when its first pixel differs from the top-left pixel,
                ' which is taken as the background.
                Dim Drawn = Function(Pic As Bitmap, Y As Integer) Pic.GetPixel(0, Y).ToArgb <> Pic.GetPixel(0, 0).ToArgb
                Assert.That(Enumerable.Range(0, Left.Height \ 4).Any(Function(Y) Drawn(Left, Y)))
                ' The silent right channel draws nothing in its top quarter, where the loud left
                ' channel does, yet it still draws something lower in the picture.
                Assert.That(Enumerable.Range(0, Right.Height \ 4).Any(Function(Y) Drawn(Right, Y)), [Is].False)
                Assert.That(Enumerable.Range(0, Right.Height).Any(Function(Y) Drawn(Right, Y)))
            End With
        Finally
            Finish()
            ' The file is deleted only after Finish has shut the program down.
            IO.File.Delete(WavePath)
        End Try
    End Sub

    <Test>
    Public Sub MetronomeTempoButtonsStepByFivePercentInRoundingBands()
        ' The metronome window's default instance is used without Start, so no main window is
        ' open.
        Dim Metronome = Forms.MetronomeFrm
        Metronome.Show()
        Try
            ' Each press is one five percent step from a set value: 7.9 down is about 7.524 and
            ' shows 7.52%, 20 up is 21 and shows 21.0%, 100 up is 105 and shows 105%, and 1150 up
            ' would be 1207.5, yet the label must read 1200%.
            For Each Press In {(7.9F, Metronome.TempoReduceBtn, "7.52%"), (20.0F, Metronome.TempoIncreaseBtn, "21.0%"),
                               (100.0F, Metronome.TempoIncreaseBtn, "105%"), (1150.0F, Metronome.TempoIncreaseBtn, "1200%")}
                TempoPerValue = Press.Item1
                Press.Item2.PerformClick()
                Assert.That(Metronome.TempoLbl.Text, [Is].EqualTo(Press.Item3))
            Next
        Finally
            Metronome.Close()
        End Try
    End Sub

End Class
