''' <summary>
''' Holds the icon maker view; MainFrm takes its MainPanel in under the track toolbar.
''' </summary>
Public Class _IconMakerFrm

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click

        SetMainFormMainMode(MainModeEnum.TracksEdit)
        MainFormResizeBasedOnMainMode()

    End Sub
End Class
