' Sets up the main window at startup, keeps its child areas sized to the client area, saves and
' restores user settings, and opens the built-in demo songs. On load, the window is sized from
' stored values first. Renderer windows are then created on the child picture boxes, and only
' after that is FormAndDllLoaded set. Until that flag is true, resizing and saving on close do
' nothing. AppRegRoot holds window, icon, metronome, beat and theme values, while
' GeneralSettingReg holds first-run and help-shown counters. WaitForUpdate stays set until load
' ends, so theme slider scrolls are ignored until then.
Option Explicit On

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts a 32x32 copy of DemoOverlayPic in the top-left corner of the given icon and routes its
    ''' clicks to DemoOverlayPic_Click. Slots are used in order, from OverlayPicPos up to and
    ''' including OverlayPicCount, so OverlayPicList needs OverlayPicCount + 1 entries. Once the
    ''' slots run out, further calls do nothing. Each call uses a new slot, even for an icon that
    ''' already has an overlay.
    ''' </summary>
    Private Sub AddDemoPictureBoxOverlay(ByRef IconPicBox As PictureBox)
        If OverlayPicPos <= OverlayPicCount Then
            OverlayPicList(OverlayPicPos) = New PictureBox
            OverlayPicList(OverlayPicPos).Image = DemoOverlayPic.Image
            OverlayPicList(OverlayPicPos).Size = New System.Drawing.Size(32, 32)
            OverlayPicList(OverlayPicPos).Location = New System.Drawing.Point(0, 0)
            OverlayPicList(OverlayPicPos).SizeMode = DemoOverlayPic.SizeMode
            ' Making the icon the parent puts the overlay in the icon's own coordinates, so
            ' Point(0, 0) is the icon's corner and the overlay moves with it.
            OverlayPicList(OverlayPicPos).Parent = IconPicBox
            ' The overlay covers part of the icon, so it copies the icon's tooltip; hovering that
            ' corner still shows the same text.
            ToolTip1.SetToolTip(OverlayPicList(OverlayPicPos), ToolTip1.GetToolTip(IconPicBox))
            AddHandler OverlayPicList(OverlayPicPos).Click, AddressOf DemoOverlayPic_Click
            OverlayPicPos += 1
        End If
    End Sub

    Private Sub MainFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MagicLicCode As Integer
        Dim RegInfo As Object
        Dim IntroHelpShownKey As String
        Dim IntroHelpShownStr As String
        Dim IntroHelpShownNo As Integer
        Dim RandNo1 As Double
        Dim RegTime As DateTime
        Dim RegDoy As Integer
        ' The license lookup runs first, before the title, the window or the renderers are set up.
        GetLicenseInfo(MagicLicCode)

        SetProjectTitleToTitleBar()

        ' This must come before TrackScreenCreate and before FormAndDllLoaded is set. Setting Size
        ' and WindowState raises Resize, and while the flag is still false
        ' MainFrmResizeTasksAfterLoading ignores those events.
        SetInitialWindowSizeAndLocation()
        TrackScreenCreate()
        ' From here on, resize events lay out the child picture boxes and FormClosing saves
        ' settings; before this point both are skipped.
        FormAndDllLoaded = True

        Call SetMainFormMainMode(CurrentMainMode)
        'some things like drawing the picturebox parts or setting control location that need the FormAndDllLoaded flag set true
        MainFrmResizeTasksAfterLoading()


        ' With no project open, the playback and tempo controls are pushed behind their siblings;
        ' opening a demo brings them forward again.
        Call ShowIconsOnProjectOpen(False)

        ' A missing key or a stored "0" marks the first run on this machine, so the block below
        ' runs only until an ID has been written.
        RegInfo = GeneralSettingReg.GetValue("RandomID", "0")
        If RegInfo = "0" Then
            RegTime = Now()
            RegDoy = RegTime.DayOfYear
            Randomize()
            ' Rnd returns a value in [0, 1), so RandNo1 lies in [1, 999). CInt then rounds it to a
            ' whole number from 1 to 999.
            RandNo1 = Rnd() * 998 + 1
            ' The ID joins the year, the day of the year and the random number with no padding.
            ' For example, day 7 and random 42 give the year digits followed by "742".
            RegInfo = RegTime.Year.ToString & RegDoy.ToString & CInt(RandNo1).ToString
            ' Storing the ID before the dialogs means a crash or close during them still counts
            ' the first run as done.
            GeneralSettingReg.SetValue("RandomID", RegInfo)
            'show a screen here too
            AboutFrm.AboutFillVersionInfo()
            AboutFrm.ShowDialog()
            Call OpenUrlInDefaultBrowser("https://songster-vendor.example/songster/demoinstalled.php")
            ' This blocks the UI thread for three seconds while the browser opens. Me.Select then
            ' moves focus back to this form.
            System.Threading.Thread.Sleep(3000)
            Me.Select()
        End If

        IntroHelpShownKey = "IntroHelpShownDemo"
        IntroHelpShownStr = GeneralSettingReg.GetValue(IntroHelpShownKey, "0")
        ' A non-numeric stored value resets the counter to 0. A numeric one goes through Val, and
        ' assigning it to an Integer rounds it, so "2.7" becomes 3.
        If IsNumeric(IntroHelpShownStr) Then
            IntroHelpShownNo = Val(IntroHelpShownStr)
        Else
            GeneralSettingReg.SetValue(IntroHelpShownKey, "0")
            IntroHelpShownNo = 0
        End If
        ' The counter goes up on each launch until it reaches 6, then is no longer written. The
        ' dialog appears when the counter reads 0, 1 or 5, which is the first, second and sixth
        ' launch.
        If IntroHelpShownNo < 6 Then
            If IntroHelpShownNo < 2 Or IntroHelpShownNo = 5 Then
                HelpIntroImgFrm.ShowDialog()
                'show icons afterwards
                Call ShowIconsOnProjectOpen(False)
            End If
            IntroHelpShownNo += 1
            GeneralSettingReg.SetValue(IntroHelpShownKey, IntroHelpShownNo.ToString)
        End If
        ' The hourly user-note timer starts only after the first-run and help dialogs have closed.
        UserNoteHourlyTimer.Enabled = True

        Call LoadSettings()
        ' ThemeSliderChange ignores slider scrolls while this flag is true, so the sliders can
        ' only change the theme once loading is over.
        WaitForUpdate = False 'So it can generate events

    End Sub

    ''' <summary>
    ''' Changes only z-order within each control's parent. True brings the playback and tempo
    ''' controls to the front; False sends them behind siblings that cover them. Either way, both
    ''' pop-up panels are hidden and TopSingerPanel is redrawn.
    ''' </summary>
    Private Sub ShowIconsOnProjectOpen(ByVal Show As Boolean)
        If Show Then
            ScaleTypeBtnPic.BringToFront()
            PlayBtnPic.BringToFront()
            PlayStopBtnPic.BringToFront()
            PlayLoopBtnPic.BringToFront()
            PlaySelectBtnPic.BringToFront()
            MetronomeBtnPic.BringToFront()

        Else
            ScaleTypeBtnPic.SendToBack()
            PlayBtnPic.SendToBack()
            PlayStopBtnPic.SendToBack()
            PlayLoopBtnPic.SendToBack()
            PlaySelectBtnPic.SendToBack()
            MetronomeBtnPic.SendToBack()
        End If
        If Show Then
            TempoLbl.BringToFront()
            TempoUpBtnPic.BringToFront()
            TempoDnBtnPic.BringToFront()
            TempoMinusBtnPic.BringToFront()
            TempoPlusBtnPic.BringToFront()
        Else
            TempoLbl.SendToBack()
            TempoUpBtnPic.SendToBack()
            TempoDnBtnPic.SendToBack()
            TempoMinusBtnPic.SendToBack()
            TempoPlusBtnPic.SendToBack()
        End If
        TopSingerPanel.Refresh()
        ScaleTypePopPnl.Visible = False
        MetronomePopPnl.Visible = False
    End Sub

    ' place this function in all events which can trigger a resize in the main window - the resize code event
    ' the window recovery event, any maximise or central part replacement events, the initial form resize event
    ' At the moment it handles recreating all the parts that are seen in all the modes
    ' Here we are only setting the container parts. everything inside the container is set by the respective forms
    Private Sub MainFrm_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Layout is gated inside MainFrmResizeTasksAfterLoading, so resize events during startup
        ' are harmless.
        MainFrmResizeTasksAfterLoading()
    End Sub

    ''' <summary>
    ''' Sizes the shared top panels and each mode's picture boxes from one clamped client size, then
    ''' lets Module1 apply the current mode's layout. The clamped size is kept in
    ''' DesignedClientWidth and DesignedClientHeight for other code to use.
    ''' </summary>
    Private Sub MainFrmResizeTasksAfterLoading()
        Dim ClientWd As Integer
        Dim ClientHt As Integer
        Dim MinimumHt As Integer

        ' Minimized windows are skipped because their client size would collapse every child area.
        If FormAndDllLoaded = True And Me.WindowState <> FormWindowState.Minimized Then
            ClientWd = Me.ClientSize.Width
            ClientHt = Me.ClientSize.Height
            ' Width has a floor of 500 and height a floor of the two panel heights plus 100. For
            ' example, a 400x300 client with a 420 minimum is laid out as 500x420, so the content
            ' then extends past the visible client area.
            MinimumHt = BeatEditPanelHeight + TopTrackPanelHeight + 100
            If ClientWd < 500 Then ClientWd = 500
            If ClientHt < MinimumHt Then ClientHt = MinimumHt
            DesignedClientWidth = ClientWd
            DesignedClientHeight = ClientHt
            'the code below sets the entire portion of the mainwindow that contains the four child parts
            'including the common TopTrackPanel
            TopTrackPanel.Width = DesignedClientWidth
            TopBeatEditPanel.Width = DesignedClientWidth
            TopSingerPanel.Width = DesignedClientWidth

            '######resize singerform
            'Resize the pictureBoxes of singerform
            _SingerFrm.SingerMarginDxPicBox.Height = DesignedClientHeight - TopSingerPanelHeight
            ' Widths are taken from each box's Left, so every display box ends at the client's
            ' right edge while keeping its margin column.
            _SingerFrm.SingerDisplayDxPicBox.Width = DesignedClientWidth - _SingerFrm.SingerDisplayDxPicBox.Left
            _SingerFrm.SingerDisplayDxPicBox.Height = DesignedClientHeight - TopSingerPanelHeight - SingerPlayScaleHeight
            _SingerFrm.SingerPlayScaleDxPicBox.Width = _SingerFrm.SingerDisplayDxPicBox.Width

            '#####resize the magic singerform's members
            'set width and height of parentControl
            _MagicSingerFrm.ParentPanel.Width = DesignedClientWidth
            ' This uses the panel's actual Height, while the other modes subtract the stored
            ' *PanelHeight values.
            _MagicSingerFrm.ParentPanel.Height = DesignedClientHeight - TopSingerPanel.Height

            '#########resize trackform
            _TracksFrm.TracksDisplayDxPicBox.Width = DesignedClientWidth - _TracksFrm.TracksDisplayDxPicBox.Left
            _TracksFrm.TracksDisplayDxPicBox.Height = DesignedClientHeight - TopTrackPanelHeight
            _TracksFrm.TracksMarginDxPicBox.Height = _TracksFrm.TracksDisplayDxPicBox.Height

            '#########resize beatform
            'resize the beat edit window form
            _BeatsEditFrm.EditBeatDxPicBox.Width = DesignedClientWidth
            _BeatsEditFrm.EditBeatDxPicBox.Height = DesignedClientHeight - TopBeatEditPanelHeight
            _BeatsEditFrm.SongBeatsDxPicBox.Width = DesignedClientWidth
            _BeatsEditFrm.SongBeatsDxPicBox.Height = DesignedClientHeight - TopBeatEditPanelHeight

            ' Keeps the status box pinned to the right edge at its current width.
            StatusDxPicBox.Left = DesignedClientWidth - StatusDxPicBox.Width
            _BeatsLocalFrm.MainPanel.Size = New System.Drawing.Size(DesignedClientWidth, DesignedClientHeight)
            _IconMakerFrm.MainPanel.Top = TopTrackPanelHeight
            ' The mode-specific layout runs last, so it can build on the sizes set above.
            Call Module1.MainFormResizeBasedOnMainMode()
        End If
    End Sub

    Private Sub MainFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If load never reached the end of setup, the stored settings are left as they were rather
        ' than overwritten with half-set values.
        If FormAndDllLoaded Then
            Call SaveSettings()
        End If
    End Sub

    'Setting the initial window size is critical because many elements inside are set from the mainform size
    'so if the mainform is to be shown in the maximised state, then the normal sizes should be initialised before maximising the window
    Private Sub SetInitialWindowSizeAndLocation()
        ' The stored value is "state,width,height,left,top". The default "0" splits into one
        ' element and goes to the else branch. Any value that does not have exactly five parts
        ' also falls back to the defaults.
        Dim WindowLeft, WindowTop, WindowWidth, WindowHeight As Integer
        Dim TempStrings() As String, TempWindowState As Integer


        ' first place where the mainform size is registered
        TempStrings = Split(AppRegRoot.GetValue("MainWindowSize", "0"), ",")
        If TempStrings.Length = 5 Then
            TempWindowState = Val(TempStrings(0))
            WindowWidth = Val(TempStrings(1))
            WindowHeight = Val(TempStrings(2))
            WindowLeft = Val(TempStrings(3))
            WindowTop = Val(TempStrings(4))
            ' Width and height have a floor of 250. Left and top are kept between 0 and 90% of the
            ' window's own width and height, so part of the window stays reachable.
            If WindowWidth < 250 Then WindowWidth = 250
            If WindowHeight < 250 Then WindowHeight = 250
            If WindowLeft < 0 Then WindowLeft = 0
            ' Assigning the Double result to an Integer rounds it. A width of 1000 with a stored
            ' left of 1500 gives a left of 900.
            If WindowLeft > 0.9 * WindowWidth Then WindowLeft = 0.9 * WindowWidth
            If WindowTop < 0 Then WindowTop = 0
            If WindowTop > 0.9 * WindowHeight Then WindowTop = 0.9 * WindowHeight

            ' The normal size and location are set before maximizing, so restoring the window
            ' returns to these bounds.
            Me.Size = New System.Drawing.Size(WindowWidth, WindowHeight)
            Me.Location = New System.Drawing.Point(WindowLeft, WindowTop)
            ' SaveSettings writes the state as its number, through CInt.
            If TempWindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Maximized
            Else
                Me.WindowState = FormWindowState.Normal
            End If
        Else
            Dim ScrWidth As Integer

            ScrWidth = My.Computer.Screen.WorkingArea.Size.Width

            ' With no stored layout, the window is 90% of the working-area width and 800 high at
            ' the top-left corner, and is then maximized.
            WindowWidth = ScrWidth * 0.9
            WindowHeight = 800
            WindowLeft = 0
            WindowTop = 0

            Me.Size = New System.Drawing.Size(WindowWidth, WindowHeight)
            Me.Location = New System.Drawing.Point(WindowLeft, WindowTop)
            Me.WindowState = FormWindowState.Maximized

        End If

    End Sub

    ''' <summary>
    ''' Writes the icon toggles, window bounds, metronome layout and beat values to AppRegRoot,
    ''' using the keys LoadSettings reads.
    ''' </summary>
    Private Sub SaveSettings()
        Dim IconChecked As Integer
        Dim StrValue As String
        Dim NumValue As Integer

        ' Passing 2 reads an icon's state. A result of 1 is stored as "1" and 2 as "0"; any other
        ' result writes nothing, so the earlier stored value stays.
        IconChecked = DeclareMod.SingerIconCommands(3, 2)
        If IconChecked = 1 Then
            StrValue = "1"
            AppRegRoot.SetValue("PlayLoop", StrValue)
        ElseIf IconChecked = 2 Then
            StrValue = "0"
            AppRegRoot.SetValue("PlayLoop", StrValue)
        End If

        IconChecked = DeclareMod.SingerIconCommands(4, 2)
        If IconChecked = 1 Then
            StrValue = "1"
            AppRegRoot.SetValue("PlaySelected", StrValue)
        ElseIf IconChecked = 2 Then
            StrValue = "0"
            AppRegRoot.SetValue("PlaySelected", StrValue)
        End If

        IconChecked = DeclareMod.SingerIconCommands(5, 2)
        If IconChecked = 1 Then
            StrValue = "1"
            AppRegRoot.SetValue("ScaleType", StrValue)
        ElseIf IconChecked = 2 Then
            StrValue = "0"
            AppRegRoot.SetValue("ScaleType", StrValue)
        End If

        Dim WindowLeft, WindowTop, WindowWidth, WindowHeight, WindowState As Integer
        ' While minimized, nothing is written for the window, so the last normal or maximized
        ' bounds are kept.
        If Me.WindowState <> FormWindowState.Minimized Then
            WindowWidth = Me.Width
            WindowHeight = Me.Height
            ' Uses the same clamps as SetInitialWindowSizeAndLocation, so a saved value always
            ' passes them when read back.
            If WindowWidth < 250 Then WindowWidth = 250
            If WindowHeight < 250 Then WindowHeight = 250
            WindowLeft = Me.Left
            If WindowLeft < 0 Then WindowLeft = 0
            If WindowLeft > 0.9 * WindowWidth Then WindowLeft = 0.9 * WindowWidth
            WindowTop = Me.Top
            If WindowTop < 0 Then WindowTop = 0
            If WindowTop > 0.9 * WindowHeight Then WindowTop = 0.9 * WindowHeight
            ' CInt stores the enum's number: Normal is 0 and Maximized is 2. On load, only 2
            ' restores the maximized state.
            WindowState = CInt(Me.WindowState)
            AppRegRoot.SetValue("MainWindowSize", WindowState.ToString & "," & WindowWidth.ToString & "," & WindowHeight.ToString & "," & WindowLeft.ToString & "," & WindowTop.ToString)
        End If
        ' Three (top, bottom) index pairs flattened to six numbers, in the order LoadSettings
        ' parses them.
        AppRegRoot.SetValue("MetronomePositions", MetronomePositions(0, 0).ToString & "," & MetronomePositions(0, 1).ToString & "," & MetronomePositions(1, 0).ToString & "," & MetronomePositions(1, 1).ToString & "," & MetronomePositions(2, 0).ToString & "," & MetronomePositions(2, 1).ToString)

        NumValue = GetMetronomeOn()
        AppRegRoot.SetValue("MetronomeOn", NumValue.ToString)

        NumValue = GetMetronomeNotesOn()
        AppRegRoot.SetValue("MetronomeNotesOn", NumValue.ToString)

        ' Commands 6 and 7 are the same indices LoadSettings passes the restored beats-per-bar and
        ' beat division to.
        NumValue = SingerIconCommands(6, 0) 'BeatsPerBar
        AppRegRoot.SetValue("BeatsPerBar", NumValue.ToString)

        NumValue = SingerIconCommands(7, 0) 'Beatdivision
        AppRegRoot.SetValue("BeatDiv", NumValue.ToString)

    End Sub

    ''' <summary>
    ''' Restores what SaveSettings stored and updates each icon's image to match. Defaults are used
    ''' for missing values: play-loop on, play-selected off, time scale off, metronome and metronome
    ''' notes off, and 4 beats per bar with division 4.
    ''' </summary>
    Private Sub LoadSettings()
        Dim IconChecked As Integer
        Dim StrValue As String
        Dim TopNo As Integer
        Dim NumValue As Integer
        Dim BotNo As Integer
        Dim TempInt As Integer

        IconChecked = 1
        StrValue = AppRegRoot.GetValue("PlayLoop", "1")
        ' Only an exact "0" turns looping off; any other stored text leaves it on. The other
        ' toggles below work the other way round: only an exact "1" turns them on.
        If StrValue = "0" Then IconChecked = 0
        If IconChecked = 1 Then
            PlayLoopBtnPic.Image = PlayLoopPic.Image
        Else
            PlayLoopBtnPic.Image = PlayLoopNotPic.Image
        End If


        Call DeclareMod.SingerIconCommands(3, IconChecked)

        IconChecked = 0
        StrValue = AppRegRoot.GetValue("PlaySelected", "0")
        If StrValue = "1" Then IconChecked = 1
        If IconChecked = 1 Then
            PlaySelectBtnPic.Image = PlaySelectedPic.Image
        Else
            PlaySelectBtnPic.Image = PlayAllPic.Image
        End If

        Call DeclareMod.SingerIconCommands(4, IconChecked)

        IconChecked = 0
        StrValue = AppRegRoot.GetValue("ScaleType", "0")
        If StrValue = "1" Then IconChecked = 1
        If IconChecked = 1 Then
            ScaleTypeBtnPic.Image = SwitchDispTimePic.Image
        Else
            ScaleTypeBtnPic.Image = SwitchDispBarPic.Image
        End If
        Call DeclareMod.SingerIconCommands(5, IconChecked)

        ' Fills the 8x4 bottom table by interpolating between 30 and each top value. For a top
        ' value of 130 the four levels give 30, 66, 94 and 116.
        Dim Scalelevels() As Single = {0, 0.36, 0.64, 0.86}
        For TopNo = 0 To 7
            Dim TopVertical = MetronomeVariablesTopNo(TopNo)
            For BotNo = 0 To 3
                MetronomeVariablesBotNo(TopNo, BotNo) = CInt((TopVertical - 30) * Scalelevels(BotNo) + 30)
            Next
        Next

        Dim MetronomePositionsStr As String
        ' Built-in layout applied on the first pass, before any stored value.
        MetronomePositionsStr = "0,2,2,2,6,2"

        Dim SetCount As Integer = 0
        Dim StrArray() As String
        Dim k As Integer
        Dim PairPosition As Integer
        Dim OddEvenPosition As Integer

        ' The loop always runs exactly twice. Pass one parses the defaults above; the registry is
        ' read at the end of pass one, so pass two lays the stored value over them. A stored
        ' string without exactly six parts is ignored as a whole. A single bad entry keeps only
        ' that entry's default.
        Do
            SetCount += 1
            StrArray = MetronomePositionsStr.Split(",")
            If StrArray.Count = 6 Then
                For k = 0 To 5
                    StrValue = StrArray(k)
                    ' k selects the pair and the column: k = 3 gives pair 1, column 1.
                    PairPosition = Math.Floor(k / 2)
                    OddEvenPosition = k Mod 2
                    If IsNumeric(StrValue) Then
                        TempInt = CInt(Val(StrValue))
                        If k Mod 2 = 0 Then
                            ' Even entries index the 8 top values, so they must be 0 to 7. Odd
                            ' entries index the 4 bottom levels, so they must be 0 to 3. This
                            ' matches the bounds of the table built above.
                            If TempInt >= 0 And TempInt <= 7 Then
                                MetronomePositions(PairPosition, OddEvenPosition) = TempInt
                            End If
                        Else
                            If TempInt >= 0 And TempInt <= 3 Then
                                MetronomePositions(PairPosition, OddEvenPosition) = TempInt
                            End If
                        End If
                    End If
                Next
            End If


            MetronomePositionsStr = AppRegRoot.GetValue("MetronomePositions", "")
        Loop While SetCount < 2
        ' Positions are shown and keys are set only after both passes, so they use the final
        ' merged values.
        Call ShowMetronomePositions()
        Call SetMetronomeKeysLocal()

        IconChecked = 0
        StrValue = AppRegRoot.GetValue("MetronomeOn", "0")
        If StrValue = "1" Then IconChecked = 1
        Call DeclareMod.SetMetronomeOn(IconChecked)
        If IconChecked = 1 Then
            MetronomeBtnPic.Image = MetronomeOnPic.Image
        Else
            MetronomeBtnPic.Image = MetronomeOffPic.Image
        End If

        IconChecked = 0
        StrValue = AppRegRoot.GetValue("MetronomeNotesOn", "0")
        If StrValue = "1" Then IconChecked = 1
        Call SetMetronomeNotesOn(IconChecked)

        ' Non-numeric or non-positive stored values keep the default of 4. A value like "3.6" goes
        ' through Val and CInt and becomes 4.
        NumValue = 4 'BeatsPerBar
        StrValue = AppRegRoot.GetValue("BeatsPerBar", NumValue.ToString)
        If IsNumeric(StrValue) Then
            TempInt = CInt(Val(StrValue))
            If TempInt > 0 Then NumValue = TempInt
        End If
        Call SingerIconCommands(6, NumValue)

        NumValue = 4 'Beatdivision
        StrValue = AppRegRoot.GetValue("BeatDiv", NumValue.ToString)
        If IsNumeric(StrValue) Then
            TempInt = CInt(Val(StrValue))
            If TempInt > 0 Then NumValue = TempInt
        End If
        Call SingerIconCommands(7, NumValue)
    End Sub

    Private Sub ShowHilightBorder_OnMouseEnter(sender As Object, e As EventArgs) Handles FileNewBtnPic.MouseEnter, FileOpenBtnPic.MouseEnter, FileSaveBtnPic.MouseEnter, FileSaveAsBtnPic.MouseEnter, MagicBtnPic.MouseEnter,
                FileThemeBtnPic.MouseEnter,
                OpenSourceWaveBtnPic.MouseEnter,
                SaveWaveBtnPic.MouseEnter,
                PlaySelectedPic.MouseEnter,
                PlayBtnPic.MouseEnter,
                PlayStopBtnPic.MouseEnter,
                PlayLoopBtnPic.MouseEnter,
                PlaySelectBtnPic.MouseEnter,
                MetronomeBtnPic.MouseEnter,
                ScaleTypeBtnPic.MouseEnter,
                HelpBtnPic.MouseEnter,
                AboutBtnPic.MouseEnter
        ' sender is an Object, so Width, Left and Top are resolved at run time. The frame is 4
        ' pixels larger than the control and shifted 2 pixels up and left, so it shows a 2-pixel
        ' border all round.
        HilightPic.Size = New System.Drawing.Size(sender.Width + 4, sender.Height + 4)
        HilightPic.Left = sender.Left - 2
        HilightPic.Top = sender.Top - 2
        ' Behind the hovered control, so the control keeps the pointer. In front of it, the frame
        ' took the pointer: the control's MouseLeave hid the frame, its MouseEnter showed it again,
        ' over and over, and a click could land on the frame.
        TopSingerPanel.Controls.SetChildIndex(HilightPic, TopSingerPanel.Controls.GetChildIndex(sender, False) + 1)
        HilightPic.Visible = True
    End Sub
    Private Sub HideHilightBorder_OnMouseLeave(sender As Object, e As EventArgs) Handles FileNewBtnPic.MouseLeave, FileOpenBtnPic.MouseLeave, FileSaveBtnPic.MouseLeave, FileSaveAsBtnPic.MouseLeave, MagicBtnPic.MouseLeave,
                FileThemeBtnPic.MouseLeave,
                OpenSourceWaveBtnPic.MouseLeave,
                SaveWaveBtnPic.MouseLeave,
                PlaySelectedPic.MouseLeave,
                PlayBtnPic.MouseLeave,
                PlayStopBtnPic.MouseLeave,
                PlayLoopBtnPic.MouseLeave,
                PlaySelectBtnPic.MouseLeave,
                MetronomeBtnPic.MouseLeave,
                ScaleTypeBtnPic.MouseLeave,
                HelpBtnPic.MouseLeave,
                AboutBtnPic.MouseLeave
        HilightPic.Visible = False
    End Sub

    Private Sub ShowHilightBackground_OnMouseEnter(sender As Object, e As EventArgs) Handles TempoDnBtnPic.MouseEnter,
                                                                                             TempoUpBtnPic.MouseEnter,
                                                                                             TempoLbl.MouseEnter,
                                                                                             TempoPlusBtnPic.MouseEnter,
                                                                                             TempoMinusBtnPic.MouseEnter,
                                                                                             ScaleBeatsSubDivUpBtnPic.MouseEnter,
                                                                                             ScaleBeatsSubDivDnBtnPic.MouseEnter,
                                                                                             ScaleBeatsPerBarUpBtnPic.MouseEnter,
                                                                                             ScaleBeatsPerBarDnBtnPic.MouseEnter
        ' These tempo and beat controls are tinted rather than framed. The tint is undone by the
        ' matching MouseLeave handler.
        sender.BackColor = Color.FromArgb(154, 137, 88)
    End Sub
    Private Sub HideHilightBackground_OnMouseLeave(sender As Object, e As EventArgs) Handles TempoDnBtnPic.MouseLeave,
                                                                                             TempoUpBtnPic.MouseLeave,
                                                                                             TempoLbl.MouseLeave,
                                                                                             TempoPlusBtnPic.MouseLeave,
                                                                                             TempoMinusBtnPic.MouseLeave,
                                                                                             ScaleBeatsSubDivUpBtnPic.MouseLeave,
                                                                                             ScaleBeatsSubDivDnBtnPic.MouseLeave,
                                                                                             ScaleBeatsPerBarUpBtnPic.MouseLeave,
                                                                                             ScaleBeatsPerBarDnBtnPic.MouseLeave
        sender.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Reading Handle creates each control's window if it does not exist yet, so the renderer gets
    ''' live window handles. This runs once during load, after the window size is set.
    ''' </summary>
    Private Sub TrackScreenCreate()
        Call SingerWindowInitilize(_SingerFrm.SingerDisplayDxPicBox.Handle, _SingerFrm.SingerMarginDxPicBox.Handle, _SingerFrm.SingerPlayScaleDxPicBox.Handle)
        Call TracksWindowInitilize(_TracksFrm.TracksDisplayDxPicBox.Handle, _TracksFrm.TracksMarginDxPicBox.Handle, StatusDxPicBox.Handle, Me.Handle)
        Call BeatsEditWindowInitilize(_BeatsEditFrm.EditBeatDxPicBox.Handle, _BeatsEditFrm.SongBeatsDxPicBox.Handle)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Each mode switch is followed by a layout pass so the new mode's parts are sized.
        Module1.SetMainFormMainMode(MainModeEnum.IconMaker)
        Call MainFormResizeBasedOnMainMode()
    End Sub

    Private Sub BeatBackBtnPic_Click(sender As Object, e As EventArgs) Handles BeatBackBtnPic.Click
        Module1.SetMainFormMainMode(MainModeEnum.TracksEdit)
        Call MainFormResizeBasedOnMainMode()
    End Sub

    Private Sub BeatBackBtnPic_MouseEnter(sender As Object, e As EventArgs) Handles BeatBackBtnPic.MouseEnter
        ' BeatBackBtnPic uses its own tint instead of the shared highlight handlers.
        BeatBackBtnPic.BackColor = Color.FromArgb(201, 167, 108)
    End Sub

    Private Sub BeatBackBtnPic_MouseLeave(ByVal sender As System.Object, e As EventArgs) Handles BeatBackBtnPic.MouseLeave
        BeatBackBtnPic.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Steps the theme number with wrap-around and keeps the current hue, colour and brightness.
    ''' With 5 themes, going forward from 4 gives 0 and going back from 0 gives 4. The label shows
    ''' the number starting at 1.
    ''' </summary>
    Private Sub SetNextTheme(ByVal Forward As Boolean)
        Dim ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright As Integer
        Call GetThemeImageNumber(ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright)
        If Forward Then
            ThemeNo += 1
        Else
            ThemeNo -= 1
        End If
        If ThemeNo >= ThemeCount Then ThemeNo = 0
        If ThemeNo < 0 Then ThemeNo = ThemeCount - 1
        ThemeNumberLbl.Text = (ThemeNo + 1).ToString
        Call SetThemeToDll(ThemeNo, ThemeHue, ThemeColor, ThemeBright)
    End Sub
    ''' <summary>
    ''' The only place shown that applies a theme. It pushes the values to the renderer, copies them
    ''' into the Current* fields and writes each one to the registry. It then lays out the form
    ''' again so the new theme is drawn.
    ''' </summary>
    Private Sub SetThemeToDll(ByVal ThemeNo As Integer, ThemeHue As Integer, ThemeColor As Integer, ThemeBright As Integer)

        Call SetThemeImageNumber(ThemeNo, ThemeHue, ThemeColor, ThemeBright)
        CurrentThemeNo = ThemeNo
        AppRegRoot.SetValue("CurrentThemeNo", CurrentThemeNo.ToString)
        CurrentThemeHue = ThemeHue
        AppRegRoot.SetValue("CurrentThemeHue", CurrentThemeHue.ToString)
        CurrentThemeColor = ThemeColor
        AppRegRoot.SetValue("CurrentThemeColor", CurrentThemeColor.ToString)
        CurrentThemeBright = ThemeBright
        AppRegRoot.SetValue("CurrentThemeBright", CurrentThemeBright.ToString)
        Call MainFormResizeBasedOnMainMode()

    End Sub

    Private Sub NxtThemeBtn_Click(sender As Object, e As EventArgs) Handles NxtThemeBtn.Click
        Call SetNextTheme(True)
    End Sub

    Private Sub PrvThemeBtn_Click(sender As Object, e As EventArgs) Handles PrvThemeBtn.Click
        Call SetNextTheme(False)
    End Sub

    ''' <summary>
    ''' Keeps the current theme number and replaces hue, colour and brightness with all three slider
    ''' values at once, whichever slider moved.
    ''' </summary>
    Private Sub ThemeSliderChange()
        Dim ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright As Integer
        If WaitForUpdate = False Then
            Call GetThemeImageNumber(ThemeNo, ThemeCount, ThemeHue, ThemeColor, ThemeBright)
            ThemeHue = ThemeHueTrackBar.Value
            ThemeColor = ThemeColorTrackBar.Value
            ThemeBright = ThemeBrightTrackBar.Value
            Call SetThemeToDll(ThemeNo, ThemeHue, ThemeColor, ThemeBright)
        End If
    End Sub

    Private Sub ThemeHueTrackBar_Scroll(sender As Object, e As EventArgs) Handles ThemeHueTrackBar.Scroll
        Call ThemeSliderChange()
    End Sub

    Private Sub ThemeColorTrackBar_Scroll(sender As Object, e As EventArgs) Handles ThemeColorTrackBar.Scroll
        Call ThemeSliderChange()
    End Sub

    Private Sub ThemeBrightTrackBar_Scroll(sender As Object, e As EventArgs) Handles ThemeBrightTrackBar.Scroll
        Call ThemeSliderChange()
    End Sub

    Private Sub ThemeColorRevertBtn_Click(sender As Object, e As EventArgs) Handles ThemeColorRevertBtn.Click
        ' Reapplies the Prv* values through SetThemeToDll, so the reverted theme is also written
        ' back to the registry.
        Call SetThemeToDll(PrvCurThNo, PrvThemeHue, PrvThemeColor, PrvThemeBright)
        ThemeColorPanel.Visible = False
        Call SingerTrackRepaint()
    End Sub

    Private Sub ThemeColorCloseBtn_Click(sender As Object, e As EventArgs) Handles ThemeColorCloseBtn.Click
        ThemeColorPanel.Visible = False
        Call SingerTrackRepaint()
    End Sub

    Private Sub FileNewBtnPic_Click(sender As Object, e As EventArgs) Handles FileNewBtnPic.Click
        ' Each click adds one more overlay to the New icon until the overlay slots run out, and
        ' then opens the demo dialog.
        Call DeclareMod.SingerIconCommands(2, 0)
        AddDemoPictureBoxOverlay(FileNewBtnPic)
        DemoFrm.ShowDialog()
    End Sub
    Private Sub CreateNewProject()
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call NewProjectCreate()
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' this needs to be set to "" because when mainfrm is reopened with new project and closed
        ' the verification will not happen if this variable is not reset to ""
        ProjectFileTitle = ""
        ProjectFileFolder = ""
        Call SetProjectTitleToTitleBar()
        Call SingerTrackRepaint()
        Call ShowIconsOnProjectOpen(False)
    End Sub

    Private Sub OpenDemoContextMenu_Clicked(sender As Object, e As EventArgs)
        Dim DemoItem As Integer
        Dim FileName As String
        Dim DemoSongStream As IO.MemoryStream
        ' The menu item's Tag picks an embedded song from 1 to 5. Any other value exits before the
        ' cursor, title or temp file contents are changed.
        DemoItem = sender.tag
        ' GetTempFileName creates an empty file with a unique name; the song bytes are then
        ' written over it.
        FileName = IO.Path.GetTempFileName
        Select Case DemoItem
            Case 1
                DemoSongStream = New IO.MemoryStream(My.Resources.WakaWaka)
            Case 2
                DemoSongStream = New IO.MemoryStream(My.Resources.SeeYouAgain)
            Case 3
                DemoSongStream = New IO.MemoryStream(My.Resources.Sugar)
            Case 4
                DemoSongStream = New IO.MemoryStream(My.Resources.BabyOh)
            Case 5
                DemoSongStream = New IO.MemoryStream(My.Resources.Lala)
            Case Else
                Exit Sub
        End Select
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' DemoResList is indexed by the same 1-based number as the Tag.
        ProjectFileTitle = "Demo " + DemoItem.ToString + " - " + DemoResList(DemoItem)
        Dim DemoSongByte() As Byte
        Dim ArraySize As Integer
        ' The whole resource is copied into one byte array. A MemoryStream over a byte array
        ' returns all of it in a single Read call.
        ArraySize = DemoSongStream.Length
        ReDim DemoSongByte(ArraySize - 1)
        DemoSongStream.Read(DemoSongByte, 0, ArraySize)
        DemoSongStream.Dispose()
        ' FileMode.Create truncates the empty temp file before the song bytes are written.
        Dim ProjectFileStrm As IO.FileStream = New IO.FileStream(FileName, IO.FileMode.Create, IO.FileAccess.Write)
        ProjectFileStrm.Write(DemoSongByte, 0, ArraySize)
        ProjectFileStrm.Close()
        ProjectFileStrm.Dispose()
        Me.Cursor = System.Windows.Forms.Cursors.Default
        If IO.File.Exists(FileName) = False Then
            MsgBox("Error opening the Demo Project, 2")
            Exit Sub
        End If
        ' The playback and tempo controls are brought forward before the project loads, since a
        ' project is about to be open.
        Call ShowIconsOnProjectOpen(True)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call OpenProject(FileName)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' Errors when deleting are swallowed, so a locked temp file is left in place and the demo
        ' still opens.
        Try
            IO.File.Delete(FileName)
        Catch ex As Exception

        End Try
        Call SetProjectTitleToTitleBar()
        Call SingerTrackRepaint()
        ' Reads the loaded song's tempo into TempoPerValue before ShowTempo displays it.
        Call GetTempo(TempoPerValue)
        ShowTempo()
        If DemoItem = 1 Then
            ' The help page for the first demo opens only once; the flag is set before the dialog
            ' so it is not shown again.
            If CStr(GeneralSettingReg.GetValue("DemoHelpShown", "0")) = "0" Then
                GeneralSettingReg.SetValue("DemoHelpShown", "1")
                HelpFrm.SetHelpPageOrImage(1)
                HelpFrm.ShowDialog()
            End If
        End If
    End Sub


End Class
