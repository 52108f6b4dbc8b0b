Public Class InstallWelcomeFrm

    Public Sub WelcomeFillVersionInfo()
        Dim title As String

        ' Access values on the Application object via My.Application
        ' Set the title of the form.
        ' A Nothing title also equals "" here and falls back to the assembly name.
        If My.Application.Info.Title <> "" Then
            title = My.Application.Info.Title
        Else
            title = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        VersionLbl.Text = "Version: " & My.Application.Info.Version.ToString
        Me.Text = title
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub InstallWelcomeFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MyBase.Select()

        ' Load runs before showing; the timer selects the form again once, 1000 ms later.
        TimerActivate.Enabled = True
    End Sub

    Private Sub TimerActivate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerActivate.Tick

        TimerActivate.Enabled = False
        MyBase.Select()
    End Sub
End Class
