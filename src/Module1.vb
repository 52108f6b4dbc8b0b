Imports Microsoft.Win32

''' <summary>
''' Program-wide routines: start and shut down, switching the main window between its modes and
''' laying it out, and small helpers the forms share.
''' </summary>
Module Module1

    ''' <summary>
    ''' Runs before the main form is made. The registry keys stay open until ApplicationShutdown
    ''' closes them.
    ''' </summary>
    Public Sub ApplicationStartup()
        AppRegRoot = Registry.CurrentUser.CreateSubKey("Software\AlreLio")
        GeneralSettingReg = AppRegRoot.CreateSubKey("GeneralSettings")
        DllInitilize()

        ' The theme stored by MainFrm.SetThemeToDll; a missing value gives 0.
        CurrentThemeNo = Val(AppRegRoot.GetValue("CurrentThemeNo", "0"))
        CurrentThemeHue = Val(AppRegRoot.GetValue("CurrentThemeHue", "0"))
        CurrentThemeColor = Val(AppRegRoot.GetValue("CurrentThemeColor", "0"))
        CurrentThemeBright = Val(AppRegRoot.GetValue("CurrentThemeBright", "0"))
        SetThemeImageNumber(CurrentThemeNo, CurrentThemeHue, CurrentThemeColor, CurrentThemeBright)

#If DEBUG Then
        Dim StartMode As MainModeEnum
        ' The same mapping as DebugFrm's buttons: OK track, Yes beats, No test, Abort songster.
        ' Closing the chooser another way opens the singer too.
        Select Case DebugFrm.ShowDialog()
            Case DialogResult.OK : StartMode = MainModeEnum.TracksEdit
            Case DialogResult.Yes : StartMode = MainModeEnum.MyBeats
            Case DialogResult.No : StartMode = MainModeEnum.TestWindow
            Case Else : StartMode = MainModeEnum.Singer
        End Select
        ' MainFrm's constructor sets Singer, so the main form is made here (a default instance
        ' compared with Nothing is not made) and the choice set after it; MainFrm_Load then opens
        ' that mode.
        Dim StartFrm As MainFrm = MainFrm
        CurrentMainMode = StartMode
#End If
    End Sub

    Public Sub ApplicationShutdown()
        SingerWindowUnload()
        GeneralSettingReg.Close()
        AppRegRoot.Close()
    End Sub

    ''' <summary>
    ''' Shows only the parts of MainFrm that belong to Mode and hides the others. The layout for
    ''' the mode is set by MainFormResizeBasedOnMainMode.
    ''' </summary>
    Public Sub SetMainFormMainMode(ByVal Mode As MainModeEnum)
        CurrentMainMode = Mode

        MainFrm.TopSingerPanel.Visible = (Mode = MainModeEnum.Singer Or Mode = MainModeEnum.MagicSinger)
        _SingerFrm.SingerDisplayDxPicBox.Visible = (Mode = MainModeEnum.Singer)
        _SingerFrm.SingerMarginDxPicBox.Visible = (Mode = MainModeEnum.Singer)
        _SingerFrm.SingerPlayScaleDxPicBox.Visible = (Mode = MainModeEnum.Singer)
        _MagicSingerFrm.ParentPanel.Visible = (Mode = MainModeEnum.MagicSinger)

        MainFrm.TopTrackPanel.Visible = (Mode = MainModeEnum.TracksEdit Or Mode = MainModeEnum.IconMaker)
        _TracksFrm.TracksDisplayDxPicBox.Visible = (Mode = MainModeEnum.TracksEdit)
        _TracksFrm.TracksMarginDxPicBox.Visible = (Mode = MainModeEnum.TracksEdit)
        MainFrm.StatusDxPicBox.Visible = (Mode = MainModeEnum.TracksEdit)
        _IconMakerFrm.MainPanel.Visible = (Mode = MainModeEnum.IconMaker)

        MainFrm.TopBeatEditPanel.Visible = (Mode = MainModeEnum.EditBeat)
        _BeatsEditFrm.EditBeatDxPicBox.Visible = (Mode = MainModeEnum.EditBeat)

        ' The beats panel covers the whole window, so it is brought in front of everything.
        _BeatsLocalFrm.MainPanel.Visible = (Mode = MainModeEnum.MyBeats)
        If Mode = MainModeEnum.MyBeats Then _BeatsLocalFrm.MainPanel.BringToFront()

        ' Owned by the main window, so the test window stays in front of it.
        If Mode = MainModeEnum.TestWindow Then TestContainerFrm.Show(MainFrm)
    End Sub

    ''' <summary>
    ''' Tells the engine the layout after a size, mode or theme change: the designed client size,
    ''' then the resize of the view that the current mode shows.
    ''' </summary>
    Public Sub MainFormResizeBasedOnMainMode()
        SetDesignedClientSize(DesignedClientWidth, DesignedClientHeight)
        Select Case CurrentMainMode
            Case MainModeEnum.Singer
                SingerWindowResize()
            Case MainModeEnum.TracksEdit
                TracksWindowResize()
            Case MainModeEnum.EditBeat
                BeatsEditWindowResize()
        End Select
    End Sub

    ''' <summary>
    ''' Where no browser can be started, nothing more happens and the caller goes on. On Linux the
    ''' address goes to xdg-open, the desktop's opener, which follows $BROWSER.
    ''' </summary>
    Public Sub OpenUrlInDefaultBrowser(ByVal Url As String)
        Try
            If Runtime.InteropServices.RuntimeInformation.IsOSPlatform(Runtime.InteropServices.OSPlatform.Linux) Then
                Process.Start("xdg-open", Url)
            Else
                Process.Start(Url)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drops the mouse clicks queued while a file dialog was open: the main form is disabled while
    ''' the queue is emptied, so they reach no control.
    ''' </summary>
    Public Sub FlushMouseMessages()
        MainFrm.Enabled = False
        Application.DoEvents()
        MainFrm.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks the server for a note to this install, sending its RandomID, and shows a note that
    ''' comes back. This runs on the UserNoteBackgroundWorker thread, where MainFrm would be a new
    ''' default instance, so the open main window is looked up and the note shown on its thread.
    ''' </summary>
    Public Sub ShowUserNoteFromServer()
        Dim SendStr As String, RecvStr As String, RecvLen As Integer, NoteFrm As Form

        SendStr = GeneralSettingReg.GetValue("RandomID", "0")
        RecvStr = Space(4000)
        RecvLen = 0
        GetServerResponce(SendStr, SendStr.Length, RecvStr, RecvLen)
        If RecvLen > 0 Then
            NoteFrm = Application.OpenForms("MainFrm")
            NoteFrm.Invoke(Sub() MsgBox(RecvStr.Substring(0, RecvLen), MsgBoxStyle.Information, NoteFrm.Text))
        End If
    End Sub

End Module
