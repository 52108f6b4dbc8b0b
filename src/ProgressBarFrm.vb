' Shows progress of background work by polling DeclareMod.get_background_process_status on a
' timer. The caller runs Initilize before showing the form to set the colour, the starting offset
' and the share of the bar this run fills. Load then applies the colour and starts the timer. Each
' tick maps the reported percentage into that share, and hides the form with OK once the work
' reports it is no longer running. Cancel sends a cancel flag through the same status call, waits,
' and closes with Cancel.
Imports System.Threading

Public Class ProgressBarFrm
    Private BarColor As Color
    Private WhichProgress As Integer = 0 '@ 0 to 9
    Private PreviousProgress As Integer
    Private ThisProgressPart As Integer

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Disabled while the cancel request is sent and the half-second wait runs, so it cannot be
        ' pressed twice.
        CancelBtn.Enabled = False

        Dim Running As Integer
        Dim Progress As Integer
        Dim DoCancel As Integer = 1
        GetBackgroundProgress(Running, Progress, DoCancel)

        Threading.Thread.Sleep(500)   ' let other threads finish
        CancelBtn.Enabled = True

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel  '@ just in case
        Me.Close()
    End Sub

    Public Sub Initilize(ByVal BarColor1 As Color, ByVal WhichProgress1 As Integer, Optional ByVal PreProgress As Integer = 0, Optional ByVal ThisProgPrt As Integer = 100)
        PreviousProgress = PreProgress
        ThisProgressPart = ThisProgPrt
        ' set the color to differentiate the 2 progress bars
        BarColor = BarColor1
        WhichProgress = WhichProgress1

        ' Clamps the offset to the bar's range, so -5 becomes Minimum.
        If PreviousProgress <= ProgressBar1.Minimum Then
            PreviousProgress = ProgressBar1.Minimum
        ElseIf PreviousProgress >= ProgressBar1.Maximum Then
            PreviousProgress = ProgressBar1.Maximum
        End If
        ' had to do because value is smooth and not instantanous
        With ProgressBar1
            .Value = 100
            .Value = PreviousProgress
        End With

    End Sub

    Private Sub GetBackgroundProgress(ByRef Running As Integer, ByRef Progress As Integer, ByVal DoCancel As Integer)
        ' Only progress 0 is queried; for any other value Running stays 0, so the tick treats the
        ' work as finished.
        If WhichProgress = 0 Then
            DeclareMod.get_background_process_status(Running, Progress, DoCancel)
        End If
    End Sub

    Private Sub ProgressBarFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        UpdateTimer.Enabled = False
        ProgressBar1.Value = 0
    End Sub
    Private Sub ProgressBarFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackLbl.BackColor = BarColor
        UpdateTimer.Enabled = True
        ProgressBar1.Value = 0

        Me.Size = BackLbl.Size
    End Sub

    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        BackLbl.BackColor = BarColor

        Dim Running As Integer
        Dim Progress As Integer
        Dim DoCancel As Integer = 0
        GetBackgroundProgress(Running, Progress, DoCancel)
        ' The status call reports 0 once the background work has stopped.
        If Running = 0 Then
            ProgressBar1.Value = 0
            Me.DialogResult = System.Windows.Forms.DialogResult.OK  '@ just in case
            Me.Visible = False  ' can use this or .hide()
        End If

        ' for when split into binary and production sheet stuff
        ProgressBar1.Value = CInt(PreviousProgress + Progress * ThisProgressPart / 100)
    End Sub
End Class
