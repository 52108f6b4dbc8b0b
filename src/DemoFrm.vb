''' <summary>
''' Dialog whose OK button reports DialogResult.OK to its ShowDialog caller and then closes, and
''' whose link label passes a fixed web address to OpenUrlInDefaultBrowser.
''' </summary>
Public Class DemoFrm

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' DialogResult is set before Close so the caller still reads OK once the form has closed.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DemoFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub IxbeLioLnkLbl_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles IxbeLioLnkLbl.LinkClicked
        OpenUrlInDefaultBrowser("https://ixbelio.example/songster/app.php?caller=demoapp")
    End Sub
End Class
