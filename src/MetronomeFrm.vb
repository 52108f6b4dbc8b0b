''' <summary>
''' Holds a metronome control form: the play button reads six numeric key fields and the
''' TempoPerValue field, sends them on through SetTempo and SetMetronomeKeys, and then calls
''' SetMetronomeOn(1). The two track bars only copy their position into a label. The tempo buttons
''' scale TempoPerValue by 5% per click, clamp it to between 0.5 and 10000, round it to a precision
''' that depends on its size, and show it in TempoLbl as a percentage.
''' </summary>
Public Class MetronomeFrm

    Private Sub PlayBtn_Click(sender As System.Object, e As System.EventArgs) Handles PlayBtn.Click
        Dim firstBeatKey1, firstBeatKey2, beatKey1, beatKey2, noteKey1, noteKey2 As Integer
        firstBeatKey1 = FirstBeatKey1Num.Value
        firstBeatKey2 = FirstBeatKey2Num.Value
        beatKey1 = BeatKey1Num.Value
        beatKey2 = BeatKey2Num.Value
        noteKey1 = NoteKey1Num.Value
        noteKey2 = NoteKey2Num.Value
        ' The tempo and the keys are both passed before SetMetronomeOn is called.
        SetTempo(TempoPerValue)
        SetMetronomeKeys(firstBeatKey1, firstBeatKey2, beatKey1, beatKey2, noteKey1, noteKey2)
        SetMetronomeOn(1)
    End Sub

    Private Sub BeatTrackBar_Scroll(sender As System.Object, e As System.EventArgs) Handles BeatTrackBar.Scroll
        BeatLbl.Text = BeatTrackBar.Value.ToString
    End Sub

    Private Sub NoteTrackBar_Scroll(sender As System.Object, e As System.EventArgs) Handles NoteTrackBar.Scroll
        NoteLbl.Text = NoteTrackBar.Value.ToString
    End Sub

    Private Sub TempoReduceBtn_Click(sender As System.Object, e As System.EventArgs) Handles TempoReduceBtn.Click
        Dim Val As String
        ' Dividing by 1.05 undoes one increase step; for example, 100 becomes 95.238, which is
        ' rounded to 95.
        TempoPerValue = TempoPerValue / 1.05!
        If TempoPerValue < 0.5 Then
            TempoPerValue = 0.5
        End If
        ' The stored value is rounded, not only the text, so the next click starts from what the
        ' label shows. The bands are: below 8, two decimals; below 25, one decimal; below 400,
        ' whole numbers; below 1200, tens; otherwise hundreds.
        If TempoPerValue < 8.0! Then
            TempoPerValue = Math.Round(TempoPerValue * 100) / 100
            Val = TempoPerValue.ToString("0.00")
        ElseIf TempoPerValue < 25.0! Then
            TempoPerValue = Math.Round(TempoPerValue * 10) / 10
            Val = TempoPerValue.ToString("0.0")
        ElseIf TempoPerValue < 400.0! Then
            TempoPerValue = Math.Round(TempoPerValue)
            Val = TempoPerValue.ToString
        ElseIf TempoPerValue < 1200.0! Then
            TempoPerValue = Math.Round(TempoPerValue / 10) * 10
            Val = TempoPerValue.ToString
        Else
            TempoPerValue = Math.Round(TempoPerValue / 100) * 100
            Val = TempoPerValue.ToString
        End If
        TempoLbl.Text = Val & "%"
    End Sub

    Private Sub TempoIncreaseBtn_Click(sender As System.Object, e As System.EventArgs) Handles TempoIncreaseBtn.Click
        Dim Val As String
        ' For example, 95 × 1.05 = 99.75, which is rounded back to 100.
        TempoPerValue = TempoPerValue * 1.05!
        If TempoPerValue > 10000.0! Then
            TempoPerValue = 10000.0!
        End If
        ' The same bands apply here; for example, 7.9 × 1.05 = 8.295 falls in the one-decimal band
        ' and becomes 8.3.
        If TempoPerValue < 8.0! Then
            TempoPerValue = Math.Round(TempoPerValue * 100) / 100
            Val = TempoPerValue.ToString("0.00")
        ElseIf TempoPerValue < 25.0! Then
            TempoPerValue = Math.Round(TempoPerValue * 10) / 10
            Val = TempoPerValue.ToString("0.0")
        ElseIf TempoPerValue < 400.0! Then
            TempoPerValue = Math.Round(TempoPerValue)
            Val = TempoPerValue.ToString
        ElseIf TempoPerValue < 1200.0! Then
            TempoPerValue = Math.Round(TempoPerValue / 10) * 10
            Val = TempoPerValue.ToString
        Else
            TempoPerValue = Math.Round(TempoPerValue / 100) * 100
            Val = TempoPerValue.ToString
        End If
        TempoLbl.Text = Val & "%"
    End Sub

End Class
