''' <summary>
''' Event handlers for a form that switches the main form's mode and round-trips text through
''' CloseEncText and OpenEncText. EncBtn writes its result to ReceiveTxt, and DecBtn reads from
''' ReceiveTxt, so decoding works on the last encoded text. Each call is given a space-filled buffer
''' of fixed size and a length variable, and only that many characters of the buffer are shown.
''' </summary>
Public Class _BeatsLocalFrm


    ''' <summary>
    ''' Puts three new panels, each holding one TextBox, into Panel1. Each call adds three more.
    ''' </summary>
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


        Dim OutLen As Integer

        Dim OutTx As String

        Dim InputTx As String

        OutTx = Space(1000)

        InputTx = SrcTxt.Text

        CloseEncText(InputTx, OutTx, OutLen)

        ' Keeps the first OutLen characters; a count below zero or above the 1000-character buffer
        ' throws.
        ReceiveTxt.Text = OutTx.Substring(0, OutLen)

        SendTxt.Text = OutLen.ToString

    End Sub
    Private Sub DecBtn_Click(sender As Object, e As EventArgs) Handles DecBtn.Click

        Dim InputTx As String

        Dim OutTx As String

        Dim OutLen As Integer


        InputTx = ReceiveTxt.Text

        ' Pre-sized to 1000 characters to match the limit in the Substring below.
        OutTx = Space(1000)

        OpenEncText(InputTx, OutTx, OutLen)

        ' Same rule: OutLen must lie between 0 and 1000. The count follows on its own line.
        DecTxt.Text = OutTx.Substring(0, OutLen) & vbNewLine & OutLen.ToString

    End Sub
    Private Sub WebAddBeatBtn_Click(sender As Object, e As EventArgs) Handles WebAddBeatBtn.Click

        Dim RetTxt As String

        ' ShowDialog is modal, so the upload starts only after the dialog closes.
        UploadBeatFrm.ShowDialog()

        RetTxt = Space(200000)

        SendCurrentBeatToWeb(RetTxt)

        ' Trim removes the unused padding spaces. It also strips any leading or trailing spaces in
        ' the reply.
        DecTxt.Text = RetTxt.Trim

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
