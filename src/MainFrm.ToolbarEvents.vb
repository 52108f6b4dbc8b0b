' Handles the main form's toolbar, tempo, metronome and scale-display controls by passing each
' click to module-level routines such as SingerIconCommands, SaveProject and the metronome
' setters, then copying the returned state into button images and labels. The handlers share
' form-level state. WaitForUpdate is set while code writes to check boxes, radio buttons and track
' bars, so that their change handlers return early. TempoPerValue holds the tempo percentage,
' which the mouse-down, timer and mouse-up handlers adjust together. When GetLicenseInfo(0)
' returns 1, several save actions open DemoFrm instead of writing files.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.IO
Imports System
Imports AlreLio.DeclareMod
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "Menu Button Events"
    ''' <summary>
    ''' The demo context menu is rebuilt from scratch on every click, after the same
    ''' SingerIconCommands(2, 0) call that the stop button makes.
    ''' </summary>
    Private Sub FileOpenBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileOpenBtnPic.Click
        ' DemoMenu has DemoCount + 1 slots, and slot 0 is never filled because the loop starts at
        ' 1.
        Dim X As Integer, DemoMenu(DemoCount) As MenuItem

        SingerIconCommands(2, 0)
        ' Only entries 1 to 5 are written here, so a caption for any index above 5 would use
        ' whatever DemoResList already holds.
        DemoResList(1) = "Waka Waka"
        DemoResList(2) = "See You Again- Furious 7"
        DemoResList(3) = "Sugar"
        DemoResList(4) = "Baby"
        DemoResList(5) = "Dare LaLaLa"

        ' Clearing first keeps repeated clicks from stacking duplicate entries, because each pass
        ' creates new items with their own Click handler.
        OpenDemoContextMenu.MenuItems.Clear()
        For X = 1 To DemoCount
            DemoMenu(X) = New MenuItem
            ' The Tag carries the 1-based demo number, so the one shared click handler can tell
            ' the items apart.
            DemoMenu(X).Tag = X
            DemoMenu(X).Text = "Open Demo " & X.ToString & " - " & DemoResList(X)
            OpenDemoContextMenu.MenuItems.Add(DemoMenu(X))
            AddHandler DemoMenu(X).Click, New System.EventHandler(AddressOf OpenDemoContextMenu_Clicked)
        Next
        ' The point is in the button's own coordinates, so the menu opens just below the button's
        ' bottom-left corner.
        OpenDemoContextMenu.Show(FileOpenBtnPic, New Point(0, FileOpenBtnPic.Height))
    End Sub
    ''' <summary>
    ''' No save happens here: the button gets the demo overlay and the demo dialog opens modally.
    ''' </summary>
    Private Sub FileSaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSaveBtnPic.Click
        AddDemoPictureBoxOverlay(FileSaveBtnPic)
        DemoFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' The caption is the project title, or "New" when no title is set, followed by the fixed
    ''' application name and a suffix from GetLicenseInfo(0): 1 gives " Demo", 2 gives " Free", and
    ''' any other value gives no suffix.
    ''' </summary>
    Private Sub SetProjectTitleToTitleBar()
        Dim Lic As Integer, RetStr As String

        Lic = GetLicenseInfo(0)
        If Lic = 1 Then
            RetStr = " Demo"
        ElseIf Lic = 2 Then
            RetStr = " Free"
        Else
            RetStr = ""
        End If
        If ProjectFileTitle = "" Then
            Me.Text = "New - IxbeLio Songster" & RetStr
        Else
            Me.Text = ProjectFileTitle & " - IxbeLio Songster" & RetStr
        End If
    End Sub
    Private Sub FileSaveAsBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSaveAsBtnPic.Click
        AddDemoPictureBoxOverlay(FileSaveAsBtnPic)
        DemoFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saves to folder\title.FmSter when both the folder and the title are known, and otherwise
    ''' hands off to the Save As path. It returns True only when SaveProject reports 1, and the wait
    ''' cursor covers just the SaveProject call.
    ''' </summary>
    Private Function LocalSaveProject() As Boolean
        Dim Path As String, TagNo As Integer

        If ProjectFileTitle = "" Or ProjectFileFolder = "" Then
            Return LocalSaveAsProject()
        End If
        Path = ProjectFileFolder & "\" & ProjectFileTitle & ".FmSter"
        Me.Cursor = Cursors.WaitCursor
        TagNo = SaveProject(Path)
        If TagNo = 1 Then
            LocalSaveProject = True
        Else
            LocalSaveProject = False
        End If
        Me.Cursor = Cursors.Default
    End Function
    ''' <summary>
    ''' Asks for a target path and rejects any name not ending in .FmSter, compared with matching
    ''' case. It then saves and derives ProjectFileTitle and ProjectFileFolder from the chosen path,
    ''' so later LocalSaveProject calls can build the path without a dialog.
    ''' </summary>
    Private Function LocalSaveAsProject() As Boolean
        Dim SaveFileOpe As SaveFileDialog, PathFileName As String, TagNo As Integer, DRet As DialogResult, FileTitle As String

        SaveFileOpe = New SaveFileDialog
        SaveFileOpe.Title = "Save Project"
        SaveFileOpe.Filter = "SelriVik Songster Project File (FmSter)|*.FmSter"
        DRet = SaveFileOpe.ShowDialog
        If DRet <> Windows.Forms.DialogResult.OK Then
            Return False
        End If
        FlushMouseMessages()

        PathFileName = SaveFileOpe.FileName
        If Not PathFileName.EndsWith(".FmSter") Then
            MsgBox("Please choose only SelriVik Songster Project File - *.FmSter")
            Return False
        End If

        Me.Cursor = Cursors.WaitCursor
        TagNo = SaveProject(PathFileName)
        If TagNo = 1 Then
            LocalSaveAsProject = True
        Else
            LocalSaveAsProject = False
        End If
        Me.Cursor = Cursors.Default

        ' Worked example for C:\Songs\Mix.FmSter: InStrRev finds the last backslash at 1-based
        ' position 9, and the 0-based Substring(9) yields Mix.FmSter. The last dot in that string
        ' is at position 4, so Substring(0, 3) gives Mix, and the folder is Substring(0, 8), which
        ' is C:\Songs without the trailing backslash.
        FileTitle = PathFileName.Substring(InStrRev(PathFileName, "\", , CompareMethod.Binary))
        ProjectFileTitle = FileTitle.Substring(0, InStrRev(FileTitle, ".", , CompareMethod.Binary) - 1)
        ProjectFileFolder = PathFileName.Substring(0, InStrRev(PathFileName, "\", , CompareMethod.Binary) - 1)
        ' The caption is refreshed so that the new title shows at once.
        SetProjectTitleToTitleBar()
    End Function
    ''' <summary>
    ''' Playback is stopped before the demo overlay and dialog appear.
    ''' </summary>
    Private Sub OpenSourceWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSourceWaveBtnPic.Click
        SingerIconCommands(2, 0)
        AddDemoPictureBoxOverlay(OpenSourceWaveBtnPic)
        DemoFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' A license value of 1 shows the demo dialog. Any other value stops playback and continues to
    ''' the output wave save with mode 0.
    ''' </summary>
    Private Sub SaveWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveWaveBtnPic.Click
        Dim BuyState As Integer

        BuyState = GetLicenseInfo(0)
        If BuyState = 1 Then
            AddDemoPictureBoxOverlay(SaveWaveBtnPic)
            DemoFrm.ShowDialog()
        Else
            SingerIconCommands(2, 0)
            SaveTrackOutputWave(0)
        End If
    End Sub
    Private Sub SaveStretchedWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SavePitchedWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SaveVibratoWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SaveSubPitchedWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub SaveFreqModWaveBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Version text is filled in before the modal About dialog opens, so the dialog shows it on
    ''' first paint.
    ''' </summary>
    Private Sub AboutBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBtnPic.Click
        AboutFrm.AboutFillVersionInfo()
        AboutFrm.ShowDialog()
    End Sub
    Private Sub DemoOverlayPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DemoOverlayPic.Click
        DemoFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Only TrackMode 0 is accepted, and any other value returns before a dialog appears. After the
    ''' user confirms a path ending in .wav (checked without regard to case), the license check, the
    ''' removal of any old file and the write with its progress dialog run in that order.
    ''' </summary>
    Private Sub SaveTrackOutputWave(ByVal TrackMode As Integer)
        Dim SaveFileOpe As SaveFileDialog, PathFileName As String, TitleStr As String, TagNo As Integer

        Select Case TrackMode
            Case 0 : TitleStr = "Output"
            Case Else : Exit Sub
        End Select

        SaveFileOpe = New SaveFileDialog
        SaveFileOpe.Title = "Save " & TitleStr & " Wave file"
        SaveFileOpe.Filter = "Wave File (Wav)|*.wav"
        If SaveFileOpe.ShowDialog = Windows.Forms.DialogResult.OK Then
            FlushMouseMessages()

            PathFileName = SaveFileOpe.FileName
            If Not PathFileName.ToLower.EndsWith(".wav") Then
                MsgBox("Please choose only Wave File - *.wav")
                Return
            End If

            ' A license value of 1 shows the demo dialog and leaves without touching the chosen
            ' file.
            TagNo = GetLicenseInfo(0)
            If TagNo = 1 Then
                DemoFrm.ShowDialog()
                Return
            End If

            ' An existing target is deleted first. Both an exception and a file that still exists
            ' afterwards abort with a message, so the write never starts while the old file is
            ' present.
            If File.Exists(PathFileName) Then
                Try
                    File.Delete(PathFileName)
                Catch ex As Exception
                    MsgBox("Old file could not be deleted" & vbCrLf & PathFileName & vbCrLf & vbCrLf & ex.Message, , "Failed to write wave file")
                    Exit Sub
                End Try
                If File.Exists(PathFileName) Then
                    MsgBox("Old file could not be deleted" & vbCrLf & PathFileName, , "Failed to write wave file")
                    Exit Sub
                End If
            End If

            ' The progress dialog is modal, so SaveSingerTrackOutputWavComplete runs only after it
            ' closes, and the wait cursor stays up until then.
            Me.Cursor = Cursors.WaitCursor
            SaveSingerTrackOutputWav(PathFileName, TrackMode)
            ProgressBarFrm.Initilize(Color.DarkBlue, 0, 0, 100)
            ProgressBarFrm.ShowDialog()
            SaveSingerTrackOutputWavComplete()
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Opens the theme panel preloaded with the current theme values. The Prv fields keep the
    ''' values exactly as they were when the panel opened, before any clamping. WaitForUpdate is
    ''' held while the track bars and label are set.
    ''' </summary>
    Private Sub FileThemeBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileThemeBtnPic.Click
        Dim ThNum As Integer, ThCurNo As Integer, ThHue As Integer, ThColor As Integer, ThBright As Integer

        ThemeColorPanel.Location = New Point(4, 4)
        GetThemeImageNumber(ThNum, ThCurNo, ThHue, ThColor, ThBright)
        PrvCurThNo = ThNum
        PrvThemeHue = ThHue
        PrvThemeColor = ThColor
        PrvThemeBright = ThBright
        WaitForUpdate = True
        ' Each value is clamped before assignment because a TrackBar throws when Value is outside
        ' its range. Hue is held to -100..100, and color and brightness to -100..50, so a stored
        ' brightness of 70 is shown as 50.
        If ThHue < -100 Then ThHue = -100
        If ThHue > 100 Then ThHue = 100
        ThemeHueTrackBar.Value = ThHue
        If ThColor < -100 Then ThColor = -100
        If ThColor > 50 Then ThColor = 50
        ThemeColorTrackBar.Value = ThColor
        If ThBright < -100 Then ThBright = -100
        If ThBright > 50 Then ThBright = 50
        ThemeBrightTrackBar.Value = ThBright
        ' GetThemeImageNumber gives a 0-based number, and the label shows it 1-based.
        ThemeNumberLbl.Text = (ThNum + 1).ToString
        WaitForUpdate = False
        ThemeColorPanel.Visible = True
        ThemeColorPanel.BringToFront()
    End Sub
#End Region
#Region "Keyboard Capture Events"
    ''' <summary>
    ''' Every key press the form receives is passed on as its raw key value.
    ''' </summary>
    Private Sub MainFrm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        SingerKeyboardKeyDown(e.KeyValue)
    End Sub
    Private Sub FirstTimeActivateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstTimeActivateTimer.Tick
    End Sub
    ''' <summary>
    ''' Switches between Singer and MagicSinger, and any other current mode also ends up as Singer.
    ''' The mode is applied first, then the form is resized for it.
    ''' </summary>
    Private Sub MagicBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MagicBtnPic.Click
        If CurrentMainMode = MainModeEnum.Singer Then
            CurrentMainMode = MainModeEnum.MagicSinger
        Else
            CurrentMainMode = MainModeEnum.Singer
        End If
        SetMainFormMainMode(CurrentMainMode)
        MainFormResizeBasedOnMainMode()
    End Sub
    ''' <summary>
    ''' The timer disables itself after hiding the splash screen, so it acts only once.
    ''' </summary>
    Private Sub SplashTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashTimer.Tick
        SplashScreenFrm.Visible = False
        SplashTimer.Enabled = False
    End Sub
    ''' <summary>
    ''' This runs on the BackgroundWorker's thread pool thread, not the UI thread.
    ''' </summary>
    Private Sub UserNoteBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles UserNoteBackgroundWorker.DoWork
        ShowUserNoteFromServer()
    End Sub
    Private Sub PlayBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayBtnPic.Click
        SingerIconCommands(1, 0)
    End Sub
    Private Sub PlayStopBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayStopBtnPic.Click
        SingerIconCommands(2, 0)
    End Sub
    ''' <summary>
    ''' SingerIconCommands(3, 3) returns 1 for the loop image and 2 for the not-loop image, and any
    ''' other result leaves the image unchanged.
    ''' </summary>
    Private Sub PlayLoopBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayLoopBtnPic.Click
        Dim ChgState As Integer

        ChgState = SingerIconCommands(3, 3)
        If ChgState = 1 Then
            PlayLoopBtnPic.Image = PlayLoopPic.Image
        ElseIf ChgState = 2 Then
            PlayLoopBtnPic.Image = PlayLoopNotPic.Image
        End If
    End Sub
    Private Sub PlaySelectBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaySelectBtnPic.Click
        Dim ChgState As Integer

        ' Same pattern with command 4: a result of 1 shows the selected-range image, 2 shows the
        ' play-all image, and anything else changes nothing.
        ChgState = SingerIconCommands(4, 3)
        If ChgState = 1 Then
            PlaySelectBtnPic.Image = PlaySelectedPic.Image
        ElseIf ChgState = 2 Then
            PlaySelectBtnPic.Image = PlayAllPic.Image
        End If
    End Sub
    ''' <summary>
    ''' Clicking while the popup is visible closes it. Opening copies the metronome and beat-notes
    ''' state into the check boxes under WaitForUpdate, so their CheckedChanged handlers do not send
    ''' the same values back.
    ''' </summary>
    Private Sub MetronomeBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetronomeBtnPic.Click, MetronomeOnPic.Click, MetronomeOffPic.Click
        Dim Metronome As Integer, MetronomeNotes As Integer, PopLeft As Integer

        If MetronomePopPnl.Visible Then
            CloseMetronomePopupPanel()
            Exit Sub
        End If

        Metronome = GetMetronomeOn()
        MetronomeNotes = GetMetronomeNotesOn()
        WaitForUpdate = True
        If Metronome = 1 Then
            MetronomeChk.Checked = True
            Metronome2Pic.Image = MetronomeOnPic.Image
        Else
            MetronomeChk.Checked = False
            Metronome2Pic.Image = MetronomeOffPic.Image
        End If
        If MetronomeNotes = 1 Then
            MetronomeNotesChk.Checked = True
            MetronomeNotesPic.Image = MetronomeBeatsPic.Image
            MetronomeNotesPosPic.Visible = True
        Else
            MetronomeNotesChk.Checked = False
            MetronomeNotesPic.Image = MetronomeNotesOffPic.Image
            MetronomeNotesPosPic.Visible = False
        End If
        WaitForUpdate = False
        ' Adding ScaleTypePopPnl.Width places this popup to the right of where the scale-type
        ' popup opens, just below TopSingerPanel.
        PopLeft = _SingerFrm.SingerMarginDxPicBox.Width + ScaleTypePopPnl.Width
        MetronomePopPnl.Location = New Point(PopLeft, TopSingerPanel.Top + TopSingerPanel.Height)
        MetronomePopPnl.Visible = True
        MetronomePopPnl.BringToFront()
        ' Metronome play mode is set before the play command. CloseMetronomePopupPanel undoes both
        ' in reverse order, stopping first and then resetting the mode.
        SetMetronomePlayMode(1)
        SingerIconCommands(1, 0)
    End Sub
    Private Sub CloseMetronomePopupPanel()
        SingerIconCommands(2, 0)
        SetMetronomePlayMode(0)
        MetronomePopPnl.Visible = False
        ' After the panel hides, focus goes back to the toolbar button and the track is repainted
        ' where the panel covered it.
        MetronomeBtnPic.Select()
        SingerTrackRepaint()
    End Sub
    Private Sub CloseMetronomePop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseMetronomePop.Click
        CloseMetronomePopupPanel()
    End Sub
    ''' <summary>
    ''' The timer is disabled while the worker starts and the interval changes, then re-enabled, so
    ''' after the first tick it fires every 1,800,000 ms (30 minutes). The IsBusy check is needed
    ''' because RunWorkerAsync throws if a run is still in progress.
    ''' </summary>
    Private Sub UserNoteHourlyTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNoteHourlyTimer.Tick
        UserNoteHourlyTimer.Enabled = False
        If UserNoteBackgroundWorker.IsBusy <> True Then
            UserNoteBackgroundWorker.RunWorkerAsync()
        End If
        UserNoteHourlyTimer.Interval = 30 * 60 * 1000
        UserNoteHourlyTimer.Enabled = True
    End Sub
    Private Sub TempoChangeButtons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempoDnBtnPic.Click, TempoUpBtnPic.Click, TempoMinusBtnPic.Click, TempoPlusBtnPic.Click

    End Sub
    ''' <summary>
    ''' The button's Tag is the step code that AdjustTempo uses. The first timer tick comes after
    ''' one second, so a release before then counts as a single click, and the timer handler then
    ''' shortens the repeat interval.
    ''' </summary>
    Private Sub TempoChangeButtons_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TempoDnBtnPic.MouseDown, TempoUpBtnPic.MouseDown, TempoMinusBtnPic.MouseDown, TempoPlusBtnPic.MouseDown
        Dim TagVal As Integer
        TagVal = sender.tag
        TempoIsMoving = False
        TempoMoveDirection = TagVal
        TempoAdjustTimer.Interval = 1000 'this one single second so that if button click say up is released within say 1/10 second then will know not say moving continuously up, just multiple quick clicks
        TempoAdjustTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' If the timer never ticked, one step is applied on release. If it did tick, the repeats have
    ''' already been applied, and the release only stops the timer.
    ''' </summary>
    Private Sub TempoChangeButtons_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TempoDnBtnPic.MouseUp, TempoUpBtnPic.MouseUp, TempoMinusBtnPic.MouseUp, TempoPlusBtnPic.MouseUp
        Dim TagVal As Integer
        TagVal = sender.tag
        TempoAdjustTimer.Enabled = False
        If TempoIsMoving = False Then
            AdjustTempo(TagVal)
            ShowTempo()
            SetTempo(TempoPerValue)
        End If
    End Sub
    ''' <summary>
    ''' Marks the press as a hold so that MouseUp adds no extra step, then sets 400 ms as the
    ''' interval for the following repeats.
    ''' </summary>
    Private Sub TempoAdjustTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempoAdjustTimer.Tick
        TempoIsMoving = True
        AdjustTempo(TempoMoveDirection)
        ShowTempo()
        SetTempo(TempoPerValue)
        TempoAdjustTimer.Interval = 400
    End Sub
    ''' <summary>
    ''' Step 1 moves to the next whole number: 99.3 floors to 99 and, being between 0.05 and 0.95
    ''' above it, becomes 100, while 99.02 becomes 100.02 and rounds to 100. Step -1 mirrors this
    ''' with Ceiling. Steps 5 and -5 multiply or divide by 1.05, and any other code changes nothing
    ''' before clamping.
    ''' </summary>
    Private Sub AdjustTempo(ByVal Inc As Integer)
        Dim TmpTempo As Single
        If Inc = 1 Then
            TmpTempo = System.Math.Floor(TempoPerValue)
            If TempoPerValue > TmpTempo + 0.05 And TempoPerValue < TmpTempo + 0.95 Then
                TempoPerValue = TmpTempo + 1
            Else
                TempoPerValue += 1
            End If
            TempoPerValue = System.Math.Round(TempoPerValue)
        ElseIf Inc = -1 Then
            TmpTempo = System.Math.Ceiling(TempoPerValue)
            If TempoPerValue < TmpTempo - 0.05 And TempoPerValue > TmpTempo - 0.95 Then
                TempoPerValue = TmpTempo - 1
            Else
                TempoPerValue -= 1
            End If
            TempoPerValue = System.Math.Round(TempoPerValue)
        ElseIf Inc = 5 Then
            TempoPerValue = TempoPerValue * 1.05F
        ElseIf Inc = -5 Then
            TempoPerValue = TempoPerValue / 1.05F
        End If
        ' Every code, including unknown ones, ends with the tempo clamped to 5..1000.
        If TempoPerValue < 5.0 Then TempoPerValue = 5
        If TempoPerValue > 1000 Then TempoPerValue = 1000
        ' Only percentage steps are rounded further: to 0.1 below 25, to whole units below 400 and
        ' to tens above that. For example, 100 / 1.05 = 95.24 becomes 95, and 400 * 1.05 = 420
        ' stays 420.
        If Inc = 5 Or Inc = -5 Then
            If TempoPerValue < 25 Then
                TempoPerValue = System.Math.Round(TempoPerValue * 10) / 10
            ElseIf TempoPerValue < 400 Then
                TempoPerValue = System.Math.Round(TempoPerValue)
            ElseIf TempoPerValue < 1200 Then
                TempoPerValue = System.Math.Round(TempoPerValue / 10) * 10
            Else
                TempoPerValue = System.Math.Round(TempoPerValue / 100) * 100
            End If
        End If
    End Sub
    ''' <summary>
    ''' The input box is placed near the tempo label. The window's offset is added only in Normal
    ''' state, and the screen origin is used otherwise. Cancel returns an empty string, which fails
    ''' IsNumeric and so changes nothing. Numeric input is clamped, so 2000 becomes 1000.
    ''' </summary>
    Private Sub TempoLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempoLbl.Click
        Dim AnsStr As String, L As Integer, T As Integer

        If Me.WindowState = FormWindowState.Normal Then
            L = Me.Left
            T = Me.Top
        Else
            L = 0
            T = 0
        End If
        L = L + TopSingerPanel.Left + TempoLbl.Left
        T = T + TopSingerPanel.Top + TempoLbl.Top
        AnsStr = InputBox("Enter Tempo %", , TempoLbl.Text, L, T)
        If IsNumeric(AnsStr) Then
            TempoPerValue = Val(AnsStr)
            If TempoPerValue < 5.0 Then TempoPerValue = 5
            If TempoPerValue > 1000 Then TempoPerValue = 1000
            ShowTempo()
            SetTempo(TempoPerValue)
        End If
    End Sub

    ''' <summary>
    ''' Clicking while the popup is visible closes it. SingerIconCommands(5, 2) returning 1 checks
    ''' the seconds option, and any other result checks the beats option. Commands 6 and 7 with
    ''' argument 0 return the numbers shown in the beats-per-bar and subdivision labels.
    ''' </summary>
    Private Sub ScaleTypeBtnPic_Click(sender As Object, e As EventArgs) Handles ScaleTypeBtnPic.Click
        Dim ChgState As Integer, TmpOn As Integer, PopLeft As Integer

        If ScaleTypePopPnl.Visible Then
            CloseScaleTypePopupPanel()
            Exit Sub
        End If
        ChgState = SingerIconCommands(5, 2)
        If ChgState = 1 Then
            TmpOn = 1
        ElseIf ChgState = 2 Then
            TmpOn = 0
        End If
        ' Setting a radio button raises CheckedChanged, so WaitForUpdate stops
        ' ScaleTypeOpn_CheckedChanged from sending the mode straight back.
        WaitForUpdate = True
        If TmpOn = 1 Then
            ScaleTypeSecondsOpn.Checked = True
        Else
            ScaleTypeBeatOpn.Checked = True
        End If
        WaitForUpdate = False

        ChgState = SingerIconCommands(6, 0)
        ScaleBeatsPerBarLbl.Text = ChgState.ToString

        ChgState = SingerIconCommands(7, 0)
        ScaleBeatsSubDivLbl.Text = "1/" & ChgState.ToString

        PopLeft = _SingerFrm.SingerMarginDxPicBox.Width
        ScaleTypePopPnl.Location = New Point(PopLeft, TopSingerPanel.Top + TopSingerPanel.Height)
        ScaleTypePopPnl.Visible = True
        ScaleTypePopPnl.BringToFront()
    End Sub
    Private Sub CloseScaleTypePopupPanel()
        ScaleTypePopPnl.Visible = False
        ScaleTypeBtnPic.Select()
        SingerTrackRepaint()
    End Sub
    Private Sub CloseScaleTypePop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseScaleTypePop.Click
        CloseScaleTypePopupPanel()
    End Sub
    ''' <summary>
    ''' One call returns both the start and the end position. Mode 0 shows bar : beat : note, and
    ''' mode 1 shows bar : beat with seconds to two decimals in brackets, such as 3 : 2 (5.25). Any
    ''' other mode leaves both labels as they were.
    ''' </summary>
    Public Sub ShowPlayPositionValues()
        Dim TmpMode As Integer, TimeBar As Integer, TimeBeat As Integer, TimeNote As Integer, TimeBar2 As Integer, TimeBeat2 As Integer, TimeSeconds As Single
        Dim TimeBar3 As Integer, TimeBeat3 As Integer, TimeNote3 As Integer, TimeBar4 As Integer, TimeBeat4 As Integer, TimeSeconds2 As Single
        Dim TimeBarStr As String, TimeSecondsStr As String, TimeSeconds2Str As String

        GetSingerPlayPosition(TmpMode, TimeBar, TimeBeat, TimeNote, TimeBar2, TimeBeat2, TimeSeconds, TimeBar3, TimeBeat3, TimeNote3, TimeBar4, TimeBeat4, TimeSeconds2)

        If TmpMode = 0 Then
            TimeBarStr = TimeBar.ToString

            PlayStartPositionLbl.Text = TimeBarStr & " : " & TimeBeat.ToString & " : " & TimeNote.ToString
            PlayEndPositionLbl.Text = TimeBar3.ToString & " : " & TimeBeat3.ToString & " : " & TimeNote3.ToString
        ElseIf TmpMode = 1 Then
            TimeSecondsStr = TimeSeconds.ToString("0.00")
            TimeSeconds2Str = TimeSeconds2.ToString("0.00")

            PlayStartPositionLbl.Text = TimeBar2.ToString & " : " & TimeBeat2.ToString & " (" & TimeSecondsStr & ")"
            PlayEndPositionLbl.Text = TimeBar4.ToString & " : " & TimeBeat4.ToString & " (" & TimeSeconds2Str & ")"
        End If
    End Sub
    ''' <summary>
    ''' In mode 1 the seconds value comes first here, as in 5.25 : 3 : 2, unlike the play position
    ''' labels. Other modes leave the label unchanged.
    ''' </summary>
    Public Sub ShowCursorPositionValues()
        Dim TmpMode As Integer, TimeBar As Integer, TimeBeat As Integer, TimeNote As Integer, TimeBar2 As Integer, TimeBeat2 As Integer, TimeSeconds As Single
        Dim TimeBarStr As String, TimeSecondsStr As String

        GetSingerTrackMousePosition(TmpMode, TimeBar, TimeBeat, TimeNote, TimeBar2, TimeBeat2, TimeSeconds)

        If TmpMode = 0 Then
            TimeBarStr = TimeBar.ToString

            CursorPositionLbl.Text = TimeBarStr & " : " & TimeBeat.ToString & " : " & TimeNote.ToString
        ElseIf TmpMode = 1 Then
            TimeSecondsStr = TimeSeconds.ToString("0.00")
            CursorPositionLbl.Text = TimeSecondsStr & " : " & TimeBar2.ToString & " : " & TimeBeat2.ToString
        End If
    End Sub
    ''' <summary>
    ''' Returns early while code is setting the check box, so only user changes reach
    ''' SetMetronomeOn. Both the toolbar image and the popup image follow the new state.
    ''' </summary>
    Private Sub MetronomeChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetronomeChk.CheckedChanged
        Dim TmpOn As Integer

        If WaitForUpdate Then Exit Sub
        If MetronomeChk.Checked Then
            TmpOn = 1
            MetronomeBtnPic.Image = MetronomeOnPic.Image
            Metronome2Pic.Image = MetronomeOnPic.Image
        Else
            TmpOn = 0
            MetronomeBtnPic.Image = MetronomeOffPic.Image
            Metronome2Pic.Image = MetronomeOffPic.Image
        End If
        SetMetronomeOn(TmpOn)
    End Sub
    ''' <summary>
    ''' Same guard as the metronome check box, and the notes position marker is shown only while
    ''' beat notes are on.
    ''' </summary>
    Private Sub MetronomeNotesChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetronomeNotesChk.CheckedChanged
        Dim TmpOn As Integer

        If WaitForUpdate Then Exit Sub
        If MetronomeNotesChk.Checked Then
            TmpOn = 1
            MetronomeNotesPic.Image = MetronomeBeatsPic.Image
            MetronomeNotesPosPic.Visible = True
        Else
            TmpOn = 0
            MetronomeNotesPic.Image = MetronomeNotesOffPic.Image
            MetronomeNotesPosPic.Visible = False
        End If
        SetMetronomeNotesOn(TmpOn)
    End Sub
    ''' <summary>
    ''' Below 25 one decimal is always shown, so 7 displays as 7.0. From 25 upward the default
    ''' Single formatting is used.
    ''' </summary>
    Private Sub ShowTempo()
        Dim TmpString As String
        If TempoPerValue < 25 Then
            TmpString = TempoPerValue.ToString("0.0")
        ElseIf TempoPerValue < 400 Then
            TmpString = TempoPerValue.ToString
        ElseIf TempoPerValue < 1200 Then
            TmpString = (TempoPerValue).ToString
        Else
            TmpString = (TempoPerValue).ToString
        End If
        TempoLbl.Text = TmpString
    End Sub
    ''' <summary>
    ''' A switch between the two radio buttons raises CheckedChanged on both, and skipping the
    ''' unchecked sender makes the work run once. It passes 1 for seconds or 0 for beats to command
    ''' 5, then redraws both readouts in the new format.
    ''' </summary>
    Private Sub ScaleTypeOpn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleTypeSecondsOpn.CheckedChanged, ScaleTypeBeatOpn.CheckedChanged
        Dim TmpX As Integer

        If WaitForUpdate Then Exit Sub
        If sender.Checked = False Then Exit Sub 'Only do buttons underlying value getting switched
        If ScaleTypeSecondsOpn.Checked Then
            TmpX = 1
            ScaleTypeBtnPic.Image = SwitchDispTimePic.Image
        Else
            TmpX = 0
            ScaleTypeBtnPic.Image = SwitchDispBarPic.Image
        End If
        SingerIconCommands(5, TmpX)
        ShowCursorPositionValues()
        ShowPlayPositionValues()
    End Sub
    Private Sub ScaleBeatsPerBarUpDn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleBeatsPerBarUpBtnPic.Click, ScaleBeatsPerBarDnBtnPic.Click
        Dim Chg As Integer, TmpX As Integer
        ' The down button sends -1 and the up button sends -2 to command 6. The label shows
        ' whatever value comes back, and the metronome keys are then sent again.
        If sender.Equals(ScaleBeatsPerBarDnBtnPic) Then Chg = -1 Else Chg = -2
        TmpX = SingerIconCommands(6, Chg)
        ScaleBeatsPerBarLbl.Text = TmpX.ToString
        SetMetronomeKeysLocal()
    End Sub
    Private Sub ScaleBeatsSubDivUpDn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScaleBeatsSubDivDnBtnPic.Click, ScaleBeatsSubDivUpBtnPic.Click
        Dim Chg As Integer, TmpX As Integer
        ' Same scheme for command 7, and the returned value is shown as a fraction, such as 1/4.
        If sender.Equals(ScaleBeatsSubDivDnBtnPic) Then Chg = -1 Else Chg = -2
        TmpX = SingerIconCommands(7, Chg)
        ScaleBeatsSubDivLbl.Text = "1/" & TmpX.ToString
        SetMetronomeKeysLocal()
    End Sub
    Private Sub HelpBtnPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBtnPic.Click
        HelpFrm.SetHelpPageOrImage(111)
        HelpFrm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each of the three markers is placed on a 16-pixel grid, with column index 0 and row index 1
    ''' taken from its row in MetronomePositions.
    ''' </summary>
    Private Sub ShowMetronomePositions()
        MetronomeFirstPosPic.Left = MetronomePositions(0, 0) * 16
        MetronomeFirstPosPic.Top = MetronomePositions(0, 1) * 16
        MetronomeBeatsPosPic.Left = MetronomePositions(1, 0) * 16
        MetronomeBeatsPosPic.Top = MetronomePositions(1, 1) * 16
        MetronomeNotesPosPic.Left = MetronomePositions(2, 0) * 16
        MetronomeNotesPosPic.Top = MetronomePositions(2, 1) * 16
    End Sub
    Private Sub MetronomeFirstPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetronomeFirstPic.Click, MetronomeNotesPic.Click, MetronomeBeatsPic.Click

    End Sub
    ''' <summary>
    ''' Turns the click into a cell of a grid of 16-pixel squares offset by 4 pixels. A click at
    ''' (41, 20) gives column Floor(37/16) = 2 and row Floor(16/16) = 1. Clicks outside columns 0..7
    ''' or rows 0..3 are ignored.
    ''' </summary>
    Private Sub MetronomePic_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MetronomeFirstPic.MouseClick, MetronomeNotesPic.MouseClick, MetronomeBeatsPic.MouseClick
        Dim TmpX As Integer, TmpY As Integer

        TmpX = Math.Floor((e.X - 4) / 16)
        TmpY = Math.Floor((e.Y - 4) / 16)
        If TmpX < 0 Or TmpX > 7 Then Exit Sub
        If TmpY < 0 Or TmpY > 3 Then Exit Sub
        ' Only the MetronomePositions row that belongs to the clicked picture box changes, and the
        ' markers are moved and the keys resent afterwards.
        If sender.Equals(MetronomeFirstPic) Then
            MetronomePositions(0, 0) = TmpX
            MetronomePositions(0, 1) = TmpY
        ElseIf sender.Equals(MetronomeBeatsPic) Then
            MetronomePositions(1, 0) = TmpX
            MetronomePositions(1, 1) = TmpY
        ElseIf sender.Equals(MetronomeNotesPic) Then
            MetronomePositions(2, 0) = TmpX
            MetronomePositions(2, 1) = TmpY
        End If

        ShowMetronomePositions()
        SetMetronomeKeysLocal()
    End Sub
    ''' <summary>
    ''' For each marker, the column alone gives the first number and the column plus row give the
    ''' second, through MetronomeVariablesTopNo and MetronomeVariablesBotNo. All six numbers go to
    ''' SetMetronomeKeys in one call.
    ''' </summary>
    Private Sub SetMetronomeKeysLocal()
        Dim FirstTop As Integer, FirstBot As Integer, BeatTop As Integer, BeatBot As Integer, NotesTop As Integer, NotesBot As Integer

        FirstTop = MetronomeVariablesTopNo(MetronomePositions(0, 0))
        FirstBot = MetronomeVariablesBotNo(MetronomePositions(0, 0), MetronomePositions(0, 1))
        BeatTop = MetronomeVariablesTopNo(MetronomePositions(1, 0))
        BeatBot = MetronomeVariablesBotNo(MetronomePositions(1, 0), MetronomePositions(1, 1))
        NotesTop = MetronomeVariablesTopNo(MetronomePositions(2, 0))
        NotesBot = MetronomeVariablesBotNo(MetronomePositions(2, 0), MetronomePositions(2, 1))
        SetMetronomeKeys(FirstTop, FirstBot, BeatTop, BeatBot, NotesTop, NotesBot)
    End Sub
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base Dispose is in Finally, so it still runs if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
