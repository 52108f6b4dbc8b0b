' Panel that draws only its background image, stretched over its client area, and leaves the rest
' see-through. The transparent extended window style and the Opaque control style together keep it
' from painting a solid background. Under the Mono runtime it is hidden instead.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

<DesignerCategory("Code")> _
 Public Class TransparentPanelClass
    Inherits Panel

    Private Const WS_EX_TRANSPARENT As Int32 = &H20

    Public Sub New()
        ' Opaque skips the background erase, and ResizeRedraw repaints the whole panel after every
        ' resize.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.Opaque Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, False)
        ' Mono paints the panel opaque and gives it the clicks meant for the controls beneath, so
        ' there it is not shown.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Me.Visible = False
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Filling with a fully transparent brush under the default SourceOver compositing leaves
        ' the pixels unchanged.
        e.Graphics.FillRectangle(Brushes.Transparent, Me.ClientRectangle)

        Dim rc As Rectangle = Me.ClientRectangle
        e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.CompositingMode = System.Drawing.Drawing2D.CompositingMode.SourceOver
        e.Graphics.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.Half

        If Me.BackgroundImage IsNot Nothing Then
            e.Graphics.DrawImage(Me.BackgroundImage, rc)
        End If

        MyBase.OnPaint(e)
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams

        Get
            Dim Params As CreateParams = MyBase.CreateParams
            ' WS_EX_TRANSPARENT makes Windows paint sibling windows beneath this one first, so
            ' they show through wherever nothing is drawn.
            Params.ExStyle = (Params.ExStyle Or WS_EX_TRANSPARENT)
            Return Params
        End Get
    End Property
End Class
