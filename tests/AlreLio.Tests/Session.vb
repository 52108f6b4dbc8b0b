Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Starts and ends the program as My.MyApplication does and answers its modal windows. Every
''' test runs on the one STA thread, so the forms' default instances are the program's own.
''' </summary>
Module Session

    ''' <summary>
    ''' The program's own default form instances.
    ''' </summary>
    ReadOnly Property Forms As Global.AlreLio.My.MyProject.MyForms
        Get
            Return Global.AlreLio.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Work while a timer hands the first visible form of exactly type T to Answer.
    ''' </summary>
    Sub Answering(Of T As Form)(Answer As Action(Of T), Work As Action)
        Answering(Function(F) F.GetType() Is GetType(T), Sub(F) Answer(CType(F, T)), Work)
    End Sub

    Sub Answering(Which As Func(Of Form, Boolean), Answer As Action(Of Form), Work As Action)
        Dim Tmr As New Timer With {.Interval = 50}
        AddHandler Tmr.Tick, Sub()
                                 Dim Frm = FindForm(Which)
                                 If Frm IsNot Nothing Then
                                     Tmr.Stop()
                                     Answer(Frm)
                                 End If
                             End Sub
        Tmr.Start()
        Try
            Work()
        Finally
            Tmr.Dispose()
        End Try
    End Sub

    Function FindForm(Which As Func(Of Form, Boolean)) As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.Visible AndAlso Which(F))
    End Function

    ''' <summary>
    ''' Pumps messages until Done is true or ten seconds have passed.
    ''' </summary>
    Function PumpUntil(Done As Func(Of Boolean)) As Boolean
        Dim Watch = Stopwatch.StartNew()
        Do Until Done() Or Watch.ElapsedMilliseconds > 10000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return Done()
    End Function

    ''' <summary>
    ''' Starts as the program does, the debug chooser answered by Choose (Songster when none is
    ''' given), as a returning user unless FirstRun, and shows the main window.
    ''' </summary>
    Function Start(Optional Choose As Action(Of DebugFrm) = Nothing, Optional FirstRun As Boolean = False) As MainFrm
        If Choose Is Nothing Then Choose = Sub(F) F.SongsterBtn.PerformClick()
        Answering(Of DebugFrm)(Choose, AddressOf Module1.ApplicationStartup)
        If Not FirstRun Then
            GeneralSettingReg.SetValue("RandomID", "1")
            GeneralSettingReg.SetValue("IntroHelpShownDemo", "6")
        End If
        Forms.MainFrm.Show()
        Application.DoEvents()
        Return Forms.MainFrm
    End Function

    ''' <summary>
    ''' Closes the main window and shuts down. The default instances made for this run go too, so
    ''' the next Start makes new ones, as a new run of the program does.
    ''' </summary>
    Sub Finish()
        With Forms
            .MainFrm.Close()
            Module1.ApplicationShutdown()
            .MainFrm = Nothing
            ._SingerFrm = Nothing
            ._MagicSingerFrm = Nothing
            ._TracksFrm = Nothing
            ._BeatsEditFrm = Nothing
            ._BeatsLocalFrm = Nothing
            ._IconMakerFrm = Nothing
            .TestContainerFrm = Nothing
        End With
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Raises a control's event as a user's action does, through its On... method.
    ''' </summary>
    Sub Raise(Target As Object, EventName As String, Optional e As EventArgs = Nothing)
        Target.GetType().GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {If(e, EventArgs.Empty)})
    End Sub

    Function MouseAt(X As Integer, Y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, X, Y, 0)
    End Function

End Module
