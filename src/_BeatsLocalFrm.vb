Public Class _BeatsLocalFrm


    Private Sub AddControlsList()

        For i As Integer = 0 To 2

            Dim pn As New Panel

            Dim t As New TextBox

            pn.Controls.Add(t)

            Panel1.Controls.Add(pn)
        Next

    End Sub
    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        SetMainFormMainMode(MainModeEnum.TracksEdit)
        MainFormResizeBasedOnMainMode()

    End Sub
    Private Sub EncBtn_Click(sender As Object, e As EventArgs) Handles EncBtn.Click


        Dim intx As Integer

        Dim strs As String

        Dim strt As String

        strs = Space(1000)

        strt = SrcTxt.Text

        CloseEncText(strt, strs, intx)

        ' Keeps the first intx characters; a count below zero or above the 1000-character buffer
        ' throws.
        RecieveTxt.Text = strs.Substring(0, intx)

        SendTxt.Text = intx.ToString

    End Sub
    Private Sub DecBtn_Click(sender As Object, e As EventArgs) Handles DecBtn.Click

        Dim strc As String

        Dim strs As String

        Dim stri As Integer


        strc = RecieveTxt.Text

        strs = Space(1000)

        OpenEncText(strc, strs, stri)

        ' Same rule: stri must lie between 0 and 1000. The count follows on its own line.
        DecTxt.Text = strs.Substring(0, stri) & vbNewLine & stri.ToString

    End Sub
    Private Sub WebAddBeatBtn_Click(sender As Object, e As EventArgs) Handles WebAddBeatBtn.Click

        Dim strc As String

        ' ShowDialog blocks, so the beat is sent only after this form closes.
        UploadBeatFrm.ShowDialog()

        strc = Space(200000)

        SendCurrentBeatToWeb(strc)

        ' Trim drops the unused space padding of the 200000-character buffer.
        DecTxt.Text = strc.Trim

    End Sub
    Private Sub FilBtn_Click(sender As Object, e As EventArgs) Handles FilBtn.Click


    End Sub
    Private Sub RemvBtn_Click(sender As Object, e As EventArgs) Handles RemvBtn.Click

    End Sub
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click

        SetMainFormMainMode(MainModeEnum.IconMaker)
        MainFormResizeBasedOnMainMode()

    End Sub
End Class
