''' <summary>
''' The surface whose window handle is handed to AlreLioDll.Dll for drawing. Unlike a plain
''' PictureBox it can be selected, so taking focus on mouse move sends wheel turns to it.
''' </summary>
Public Class MyDirectXPictureBox
    Inherits PictureBox

    Public Sub New()
        Me.SetStyle(ControlStyles.Selectable, True)
    End Sub
End Class
