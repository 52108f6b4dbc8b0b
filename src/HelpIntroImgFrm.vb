''' <summary>
''' Form that shows the HelpIntro1 resource image, assigned to HelpImgPic only after
''' InitializeComponent creates that control; its button handlers set DialogResult before closing.
''' </summary>
Public Class HelpIntroImgFrm

    Public Sub New()
        InitializeComponent()
        Me.HelpImgPic.Image = My.Resources.HelpIntro1
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
