Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' The hourly user note: one tick of MainFrm's timer asks the server through the engine.
''' </summary>
Public Class UserNoteTests

    <TearDown>
    Public Sub ClearReply()
        ' Setting the variable to Nothing removes it, so a reply file set by one test cannot reach
        ' the next one.
        Environment.SetEnvironmentVariable("ALRELIO_SERVER_REPLY", Nothing)
    End Sub

    ''' <summary>
    ''' Returns the note a message box showed, or Nothing; the worker must end without an error.
    ''' </summary>
    Private Function NoteShownOnTick() As String
        Dim Note As String = Nothing, Completed As Boolean, WorkError As Exception = Nothing
        Dim Frm = Start()
        Try
            ' The worker is not public, so it is fetched by reflection from the running main form.
            Dim Worker = CType(GetType(MainFrm).GetProperty("UserNoteBackgroundWorker", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Frm), BackgroundWorker)
            ' The handler is attached before the tick, so the worker's completion cannot be
            ' missed.
            AddHandler Worker.RunWorkerCompleted, Sub(Sender, e)
                                                      WorkError = e.Error
                                                      Completed = True
                                                  End Sub
            ' The box is matched by its type name and its text is read from a private field; if no
            ' box appears, Note stays Nothing.
            Answering(Function(F) F.GetType().Name = "MessageBoxForm",
                      Sub(F)
                          Note = F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
                          F.Close()
                      End Sub,
                      Sub()
                          Raise(Frm.UserNoteHourlyTimer, "Tick")
                          ' Events are pumped until the completed handler runs, so any error and
                          ' any message box are seen before Finish.
                          PumpUntil(Function() Completed)
                      End Sub)
        Finally
            Finish()
        End Try
        ' The check comes after Finish, so the form is closed even when this assertion fails.
        Assert.That(WorkError, [Is].Null)
        Return Note
    End Function

    <Test>
    Public Sub TickShowsTheServersNote()
        Dim Reply = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Reply, "New beats are in.")
        ' The reply file's path is given through the environment variable, and its text becomes
        ' the note the tick should show.
        Environment.SetEnvironmentVariable("ALRELIO_SERVER_REPLY", Reply)
        Assert.That(NoteShownOnTick(), [Is].EqualTo("New beats are in."))
        IO.File.Delete(Reply)
    End Sub

    <Test>
    Public Sub TickWithoutANoteShowsNothing()
        ' The teardown has cleared the reply variable, so no message box opens and the note stays
        ' Nothing.
        Assert.That(NoteShownOnTick(), [Is].Null)
    End Sub

End Class
