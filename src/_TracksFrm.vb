' Builds a tracks view from two DirectX picture boxes, a margin strip at the left and a display
' area beside it, and forwards their mouse input to routines in DeclareMod. Each button handler
' turns the WinForms button into an integer code (left 1, right 2, middle 3, otherwise 0) before
' passing on the pixel coordinates. Mouse-up routines return integers, and zero means nothing
' further happens. The margin handler turns 1 and 2 into main-mode switches followed by a resize,
' while the other nonzero results from either box only appear in a message box.
Partial Class _TracksFrm

    Public WithEvents TracksDisplayDxPicBox As AlreLio.MyDirectXPictureBox
    Public WithEvents TracksMarginDxPicBox As AlreLio.MyDirectXPictureBox
    ''' <summary>
    ''' The picture boxes are created, configured and added to Controls here, ahead of the
    ''' InitializeComponent call at the end of the constructor.
    ''' </summary>
    Public Sub New()
        'TracksDisplayDxPicBox
        TracksDisplayDxPicBox = New MyDirectXPictureBox
        TracksDisplayDxPicBox.BackColor = Color.Black
        TracksDisplayDxPicBox.BackgroundImageLayout = ImageLayout.None
        TracksDisplayDxPicBox.BorderStyle = BorderStyle.None
        TracksDisplayDxPicBox.ErrorImage = Nothing
        TracksDisplayDxPicBox.InitialImage = Nothing
        ' The display box starts TrackMarginForTracks pixels from the left, exactly where the
        ' margin box ends, because that box sits at x 0 with that width. Both boxes sit below a
        ' top band of TopTrackPanelHeight.
        TracksDisplayDxPicBox.Location = New Point(DeclareMod.TrackMarginForTracks, DeclareMod.TopTrackPanelHeight)
        TracksDisplayDxPicBox.Size = New System.Drawing.Size(600, 600)
        TracksDisplayDxPicBox.TabIndex = 0
        TracksDisplayDxPicBox.TabStop = False
        ' This second assignment overrides the black set above, so this blue is the background
        ' colour that takes effect.
        TracksDisplayDxPicBox.BackColor = Color.FromArgb(68, 114, 196)
        Me.Controls.Add(TracksDisplayDxPicBox)
        TracksDisplayDxPicBox.Visible = True

        'TracksMarginDxPicBox
        TracksMarginDxPicBox = New MyDirectXPictureBox
        TracksMarginDxPicBox.BackColor = Color.Black
        TracksMarginDxPicBox.BackgroundImageLayout = ImageLayout.None
        TracksMarginDxPicBox.BorderStyle = BorderStyle.None
        TracksMarginDxPicBox.ErrorImage = Nothing
        TracksMarginDxPicBox.InitialImage = Nothing
        TracksMarginDxPicBox.Location = New Point(0, DeclareMod.TopTrackPanelHeight)
        TracksMarginDxPicBox.Size = New System.Drawing.Size(DeclareMod.TrackMarginForTracks, 600)
        TracksMarginDxPicBox.TabIndex = 1
        TracksMarginDxPicBox.TabStop = False
        TracksMarginDxPicBox.BackColor = Color.FromArgb(68, 114, 196)
        Me.Controls.Add(TracksMarginDxPicBox)
        TracksMarginDxPicBox.Visible = True

        InitializeComponent()
    End Sub
    Private Sub TracksDisplayDxPicBox_MouseDown(sender As Object, e As MouseEventArgs) Handles TracksDisplayDxPicBox.MouseDown
        Dim MouseButton As Integer

        ' These are equality tests, so an event whose Button value combines several buttons falls
        ' through to 0.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MouseButton = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            MouseButton = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            MouseButton = 3
        Else
            MouseButton = 0
        End If
        DeclareMod.TracksDisplayMouseDown(e.X, e.Y, MouseButton)
    End Sub
    Private Sub TracksDisplayDxPicBox_MouseUp(sender As Object, e As MouseEventArgs) Handles TracksDisplayDxPicBox.MouseUp
        Dim MouseButton As Integer
        Dim Result As Integer

        If e.Button = Windows.Forms.MouseButtons.Left Then
            MouseButton = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            MouseButton = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            MouseButton = 3
        Else
            MouseButton = 0
        End If
        Result = DeclareMod.TracksDisplayMouseUp(e.X, e.Y, MouseButton)
        ' A zero result passes silently. Any other value from the display routine is only shown to
        ' the user and not acted on.
        If Result <> 0 Then
            MsgBox("TracksDisplay Retern Value: " & Result.ToString)
        End If
    End Sub
    Private Sub TracksDisplayDxPicBox_MouseMove(sender As Object, e As MouseEventArgs) Handles TracksDisplayDxPicBox.MouseMove
        ' Selecting the box on every move gives it input focus, which WinForms needs before the
        ' MouseWheel handler below receives wheel events.
        TracksDisplayDxPicBox.Select()
        DeclareMod.TracksDisplayMouseMove(e.X, e.Y)
    End Sub
    Private Sub TracksDisplayDxPicBox_MouseWheel(sender As Object, e As MouseEventArgs) Handles TracksDisplayDxPicBox.MouseWheel
        ' Delta is passed unchanged, so one wheel notch arrives as a multiple of 120. It is
        ' positive when the wheel turns away from the user.
        DeclareMod.TracksDisplayMouseScroll(e.Delta, e.X, e.Y)
    End Sub
    Private Sub TracksMarginDxPicBox_MouseDown(sender As Object, e As MouseEventArgs) Handles TracksMarginDxPicBox.MouseDown
        Dim MouseButton As Integer

        If e.Button = Windows.Forms.MouseButtons.Left Then
            MouseButton = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            MouseButton = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            MouseButton = 3
        Else
            MouseButton = 0
        End If
        DeclareMod.MarginTracksMouseDown(e.X, e.Y, MouseButton)
    End Sub
    Private Sub TracksMarginDxPicBox_MouseUp(sender As Object, e As MouseEventArgs) Handles TracksMarginDxPicBox.MouseUp
        Dim MouseButton As Integer
        Dim Result As Integer

        If e.Button = Windows.Forms.MouseButtons.Left Then
            MouseButton = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            MouseButton = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            MouseButton = 3
        Else
            MouseButton = 0
        End If
        Result = DeclareMod.MarginTracksMouseUp(e.X, e.Y, MouseButton)
        If Result <> 0 Then
            ' Either mode change is followed by MainFormResizeBasedOnMainMode, so the main form's
            ' layout matches the newly set mode.
            If Result = 1 Then
                SetMainFormMainMode(MainModeEnum.EditBeat)
                MainFormResizeBasedOnMainMode()
            ElseIf Result = 2 Then
                SetMainFormMainMode(MainModeEnum.Singer)
                MainFormResizeBasedOnMainMode()
            Else
                MsgBox("TracksMargin Retern Value: " & Result.ToString)
            End If
        End If
    End Sub
    Private Sub TracksMarginDxPicBox_MouseMove(sender As Object, e As MouseEventArgs) Handles TracksMarginDxPicBox.MouseMove
        ' This is the same focus step as on the display box, so wheel events over the margin reach
        ' MarginTracksMouseScroll.
        TracksMarginDxPicBox.Select()
        DeclareMod.MarginTracksMouseMove(e.X, e.Y)
    End Sub

    Private Sub TracksMarginDxPicBox_MouseWheel(sender As Object, e As MouseEventArgs) Handles TracksMarginDxPicBox.MouseWheel
        DeclareMod.MarginTracksMouseScroll(e.Delta, e.X, e.Y)
    End Sub

    Private Sub _TracksFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
