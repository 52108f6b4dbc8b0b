''' <summary>
''' Shows a chooser window whose load handler fills the caption and info labels from the assembly's
''' metadata. Four buttons each close it with a different DialogResult that identifies the choice,
''' while the metronome button opens another dialog and leaves this one open.
''' </summary>
Public NotInheritable Class DebugFrm

    Private Sub DebugFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty Title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = applicationTitle & " - Debug Window - Choose which side to go"

        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub TrackBtn_Click(sender As Object, e As EventArgs) Handles TrackBtn.Click
        ' The four choices are told apart only by their DialogResult (Track OK, Beats Yes, Test
        ' No, Songster Abort), so these values must stay distinct.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BeatsBtn_Click(sender As Object, e As EventArgs) Handles BeatsBtn.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub TestBtn_Click(sender As Object, e As EventArgs) Handles TestBtn.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub SongsterBtn_Click(sender As Object, e As EventArgs) Handles SongsterBtn.Click
        Me.DialogResult = DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub MetronomeBtn_Click(sender As Object, e As EventArgs) Handles MetronomeBtn.Click
        ' Opens modally over this window and sets no DialogResult here, so the chooser stays open
        ' afterwards.
        MetronomeFrm.ShowDialog()
    End Sub
End Class
