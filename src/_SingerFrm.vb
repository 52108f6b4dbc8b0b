''' <summary>
''' Hosts three DirectX picture boxes on one form: a track display area, a left margin strip and a
''' play scale above the display. The constructor builds and positions them, and then calls
''' InitializeComponent. Each box's mouse handlers turn the pressed button into a code (1 left, 2
''' right, 3 middle, 0 other) and pass it with box-relative coordinates to matching SingerTracks,
''' SingerMargin or SingerPlay routines. The integer results from those routines choose cursors,
''' tooltips, the help dialog or a switch back to track editing. The display and margin handlers set
''' the cursor on MainFrm, while the play scale handlers set it on the play scale box itself.
''' </summary>
Public Class _SingerFrm

    ''' <summary>
    ''' Field initializers run in declaration order, so each stream field must stay above the Cursor
    ''' built from it, or the Cursor constructor would receive a stream that has not been created
    ''' yet.
    ''' </summary>
    Private PlayTrackCurStream1 As New IO.MemoryStream(My.Resources.cross1) 'Creates a new MemoryStream from the bytes of the Cursor.

    Dim PlayTrackCursor1 As New Cursor(PlayTrackCurStream1) 'Creates your new Cursor from the MemoryStream.
    Private PlayTrackCurStream2 As New IO.MemoryStream(My.Resources.cross2) 'Creates a new MemoryStream from the bytes of the Cursor.
    Dim PlayTrackCursor2 As New Cursor(PlayTrackCurStream2) 'Creates your new Cursor from the MemoryStream.
    ''' <summary>
    ''' The small horizontal and vertical cursors built here are shown for display-area move codes 6
    ''' and 7.
    ''' </summary>
    Private SmallLeftRightStream As New IO.MemoryStream(My.Resources.small_h)
    Dim SmallLeftRightCursor As New Cursor(SmallLeftRightStream)
    Private SmallUpDownStream As New IO.MemoryStream(My.Resources.small_v)
    Dim SmallUpDownCursor As New Cursor(SmallUpDownStream)

    ''' <summary>
    ''' MargMouseHoverMode holds the latest hover code from SingerMarginMouseMove, and
    ''' PrevMouseHoverMode holds the last code acted on; both start at 0, so the first nonzero code
    ''' triggers a cursor and tooltip update.
    ''' </summary>
    Dim MargMouseHoverMode As Integer = 0
    Dim PrevMouseHoverMode As Integer = 0

    ''' <summary>
    ''' The boxes are assigned before InitializeComponent, and because their handlers use Handles
    ''' clauses, each assignment to the WithEvents field attaches the mouse handlers below.
    ''' </summary>
    Public Sub New()

        Me.SingerDisplayDxPicBox = New MyDirectXPictureBox
        Me.SingerDisplayDxPicBox.BackColor = System.Drawing.Color.Black
        Me.SingerDisplayDxPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SingerDisplayDxPicBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SingerDisplayDxPicBox.ErrorImage = Nothing
        Me.SingerDisplayDxPicBox.InitialImage = Nothing
        ' The display box sits right of the margin and below both the top panel and the play
        ' scale, so its top equals TopSingerPanelHeight plus SingerPlayScaleHeight; 600 by 600 is
        ' only the starting size.
        Me.SingerDisplayDxPicBox.Location = New System.Drawing.Point(SingerMarginWidth, TopSingerPanelHeight + SingerPlayScaleHeight)
        Me.SingerDisplayDxPicBox.Size = New System.Drawing.Size(600, 600)
        Me.SingerDisplayDxPicBox.TabIndex = 0
        Me.SingerDisplayDxPicBox.TabStop = False
        Me.SingerDisplayDxPicBox.BackColor = Color.FromArgb(0, 0, 0)
        Me.Controls.Add(Me.SingerDisplayDxPicBox)
        Me.SingerDisplayDxPicBox.Visible = True

        Me.SingerMarginDxPicBox = New MyDirectXPictureBox
        Me.SingerMarginDxPicBox.BackColor = System.Drawing.Color.Black
        Me.SingerMarginDxPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SingerMarginDxPicBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SingerMarginDxPicBox.ErrorImage = Nothing
        Me.SingerMarginDxPicBox.InitialImage = Nothing
        ' The margin starts at x 0 and at the top panel's bottom edge, so it runs alongside both
        ' the play scale row and the display box.
        Me.SingerMarginDxPicBox.Location = New System.Drawing.Point(0, TopSingerPanelHeight)
        Me.SingerMarginDxPicBox.Size = New System.Drawing.Size(SingerMarginWidth, 600)
        Me.SingerMarginDxPicBox.TabIndex = 1
        Me.SingerMarginDxPicBox.TabStop = False
        Me.SingerMarginDxPicBox.BackColor = Color.FromArgb(0, 0, 0)
        Me.Controls.Add(Me.SingerMarginDxPicBox)
        Me.SingerMarginDxPicBox.Visible = True

        Me.SingerPlayScaleDxPicBox = New MyDirectXPictureBox
        Me.SingerPlayScaleDxPicBox.BackColor = System.Drawing.Color.Black
        Me.SingerPlayScaleDxPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SingerPlayScaleDxPicBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SingerPlayScaleDxPicBox.ErrorImage = Nothing
        Me.SingerPlayScaleDxPicBox.InitialImage = Nothing
        ' The play scale shares the display's left edge and 600 width, so horizontal positions
        ' line up with the display below it.
        Me.SingerPlayScaleDxPicBox.Location = New System.Drawing.Point(SingerMarginWidth, TopSingerPanelHeight)
        Me.SingerPlayScaleDxPicBox.Size = New System.Drawing.Size(600, SingerPlayScaleHeight)
        Me.SingerPlayScaleDxPicBox.TabIndex = 0
        Me.SingerPlayScaleDxPicBox.TabStop = False
        Me.SingerPlayScaleDxPicBox.BackColor = Color.FromArgb(0, 0, 0)
        Me.Controls.Add(Me.SingerPlayScaleDxPicBox)
        Me.SingerPlayScaleDxPicBox.Visible = True

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

#Region "SingerTracksDisplay Subs"
    ''' <summary>
    ''' Buttons other than left, right or middle (for example XButton1) are passed on as code 0.
    ''' </summary>
    Private Sub SingerDisplayDxPicBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerDisplayDxPicBox.MouseDown
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0
        End If

        ' e.X and e.Y are relative to the display box, not to the form.
        SingerTracksMouseDown(e.X, e.Y, IntButtonPressed)
        ' INtButton = 1 - left, 2 - right and 3 - middle
    End Sub

    Private Sub SingerDisplayDxPicBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerDisplayDxPicBox.MouseUp
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0
        End If

        Dim IntRetVal As Integer
        ' Any nonzero result is shown in a message box, and the MainFrm cursor is reset to default
        ' after every release, whatever the result.
        IntRetVal = SingerTracksMouseUp(e.X, e.Y, IntButtonPressed)
        If IntRetVal <> 0 Then
            MsgBox("TracksDisplay Retern Value: " + IntRetVal.ToString)
        End If
        MainFrm.Cursor = Cursors.Default
        ' Returns -1 if released outside and mouse have to be released
        ' Returns any other value then 0 if mouse have to be realeased in the window.
        ' IntButton = 1 - left, 2 - right and 3 - middle
    End Sub

    Private Sub SingerDisplayDxPicBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerDisplayDxPicBox.MouseMove
        Dim IntRetVal As Integer
        ' Results map to cursors: -1 No, 2 SizeWE, 3 SizeNS, 4 HSplit, 5 VSplit, 6 and 7 the small
        ' custom cursors; 0, 1 or any other value gives the default cursor.
        IntRetVal = SingerTracksMouseMove(e.X, e.Y)
        If IntRetVal = -1 Then
            MainFrm.Cursor = Cursors.No
        ElseIf IntRetVal = 2 Then
            MainFrm.Cursor = Cursors.SizeWE
        ElseIf IntRetVal = 3 Then
            MainFrm.Cursor = Cursors.SizeNS
        ElseIf IntRetVal = 4 Then
            MainFrm.Cursor = Cursors.HSplit
        ElseIf IntRetVal = 5 Then
            MainFrm.Cursor = Cursors.VSplit
        ElseIf IntRetVal = 6 Then
            MainFrm.Cursor = SmallLeftRightCursor
        ElseIf IntRetVal = 7 Then
            MainFrm.Cursor = SmallUpDownCursor
        Else
            MainFrm.Cursor = Cursors.Default
        End If

        ' The cursor position readout on MainFrm is refreshed on every move, after the move
        ' routine has run.
        MainFrm.ShowCursorPositionValues()
    End Sub

    Private Sub SingerDisplayDxPicBox_MouseLeave(sender As Object, e As System.EventArgs) Handles SingerDisplayDxPicBox.MouseLeave
        ' Leaving only resets the cursor; no leave routine is called for the display area.
        MainFrm.Cursor = Cursors.Default
    End Sub

    Private Sub SingerDisplayDxPicBox_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerDisplayDxPicBox.MouseWheel
        ' The raw wheel Delta is passed through, with its sign giving the direction, together with
        ' the pointer position, so the called routine can act on the area under the pointer.
        SingerTracksMouseScroll(e.Delta, e.X, e.Y)

    End Sub

#End Region

#Region "SingerMargin Subs "


    Private Sub SingerMarginDxPicBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerMarginDxPicBox.MouseDown
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0


        End If

        SingerMarginMouseDown(e.X, e.Y, IntButtonPressed)
        ' INtButton = 1 - left, 2 - right and 3 - middle
    End Sub

    Private Sub SingerMarginDxPicBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerMarginDxPicBox.MouseUp
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0
        End If

        Dim IntRetVal As Integer
        ' Result 1 runs SingerBackButtonPressed, then sets the main mode to TracksEdit, then
        ' resizes the main form for that mode, in that order. Results 2 to 4 are accepted
        ' silently. The help test uses strict bounds, so 101 to 299 open help, while 100 or 300
        ' reach the message box branch.
        IntRetVal = SingerMarginMouseUp(e.X, e.Y, IntButtonPressed)
        If IntRetVal = 1 Then ' Back Button pressed
            SingerBackButtonPressed()
            SetMainFormMainMode(MainModeEnum.TracksEdit)
            MainFormResizeBasedOnMainMode()

        ElseIf IntRetVal = 2 Then
            'Not used now
        ElseIf IntRetVal = 3 Then

        ElseIf IntRetVal = 4 Then

        ElseIf (IntRetVal > 100) And (IntRetVal < 300) Then

            ' The help page or image is set before ShowDialog, which blocks until the help form is
            ' closed.
            HelpFrm.SetHelpPageOrImage(IntRetVal)
            HelpFrm.ShowDialog()
        ElseIf IntRetVal <> 0 Then
            MsgBox("SingerMargin Retern Value: " + IntRetVal.ToString)
        End If


        ' Returns -1 if released outside and mouse have to be released
        ' Returns any other value then 0 if mouse have to be realeased in the window.
        ' IntButton = 1 - left, 2 - right and 3 - middle

    End Sub

    Private Sub SingerMarginDxPicBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerMarginDxPicBox.MouseMove
        Dim IntRetVal As Integer
        IntRetVal = SingerMarginMouseMove(e.X, e.Y)
        ' The code is stored before the comparison, so PrevMouseHoverMode always lags by one
        ' change.
        MargMouseHoverMode = IntRetVal
        ' The cursor and tooltip are only touched when the hover code changes, not on every mouse
        ' move over the same spot.
        If PrevMouseHoverMode <> MargMouseHoverMode Then
            ' Only code 15 gives the SizeNS cursor; code 14 shares its tooltip text but keeps the
            ' default cursor.
            If MargMouseHoverMode = 15 Then
                MainFrm.Cursor = Cursors.SizeNS
            Else
                MainFrm.Cursor = Cursors.Default
            End If

            Select Case MargMouseHoverMode
                Case 1
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Pitch On/Off")
                Case 2
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Vibrato On/Off")
                Case 3
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Age On/Off")
                Case 14, 15
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Vibrato Scaling")
                Case 16
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Vibrato Scaling %")

                Case 100
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Help" + vbCrLf + "(about this track)")
                Case 101
                    SingerToolTip.SetToolTip(SingerMarginDxPicBox, "Help" + vbCrLf + "(about play track)")
                Case Else
                    ' RemoveAll clears every tooltip held by SingerToolTip, not just the margin's,
                    ' and this also happens when the code returns to 0.
                    SingerToolTip.RemoveAll()

            End Select
            ' This is recorded only inside the change branch, so repeated moves with the same code
            ' skip all of the work above.
            PrevMouseHoverMode = MargMouseHoverMode
        End If
    End Sub

    Private Sub SingerMarginDxPicBox_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerMarginDxPicBox.MouseWheel
        ' Wheel Delta and position are forwarded unchanged, as in the display area.
        SingerMarginMouseScroll(e.Delta, e.X, e.Y)
    End Sub

    Private Sub SingerMarginDxPicBox_MouseLeave(sender As Object, e As System.EventArgs) Handles SingerMarginDxPicBox.MouseLeave
        ' The hover codes are not reset on leave, so re-entering at a spot with the same code as
        ' before leaves the cursor and tooltip as they were.
        SingerMarginMouseLeave()
    End Sub
    Private Sub SingerMarginDxPicBox_MouseHover(sender As Object, e As System.EventArgs) Handles SingerMarginDxPicBox.MouseHover
        Exit Sub


    End Sub

#End Region

    Private Sub TipTimer_Tick(sender As Object, e As EventArgs)
        Exit Sub

    End Sub

#Region "SingerPlayScale Subs"
    Private Sub SingerPlayScaleDxPicBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerPlayScaleDxPicBox.MouseDown
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0
        End If

        ' After each press, release or move, the play scale handlers refresh the play position
        ' readout on MainFrm.
        SingerPlayMouseDown(e.X, e.Y, IntButtonPressed)
        ' INtButton = 1 - left, 2 - right and 3 - middle
        MainFrm.ShowPlayPositionValues()

    End Sub

    Private Sub SingerPlayScaleDxPicBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerPlayScaleDxPicBox.MouseUp
        ' Find out which button was clicked.
        Dim IntButtonPressed As Integer
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IntButtonPressed = 1
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            IntButtonPressed = 2
        ElseIf e.Button = Windows.Forms.MouseButtons.Middle Then
            IntButtonPressed = 3
        Else
            IntButtonPressed = 0
        End If

        SingerPlayMouseUp(e.X, e.Y, IntButtonPressed)
        MainFrm.ShowPlayPositionValues()
        ' INtButton = 1 - left, 2 - right and 3 - middle


    End Sub

    Private Sub SingerPlayScaleDxPicBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SingerPlayScaleDxPicBox.MouseMove
        Dim IntRetVal As Integer
        ' Codes 1 and 2 both show VSplit, and all other codes show the default cursor; the cursor
        ' is set on the play scale box itself rather than on MainFrm.
        IntRetVal = SingerPlayMouseMove(e.X, e.Y)
        If IntRetVal = 1 Then
            SingerPlayScaleDxPicBox.Cursor = Cursors.VSplit

        ElseIf IntRetVal = 2 Then
            SingerPlayScaleDxPicBox.Cursor = Cursors.VSplit
        Else
            SingerPlayScaleDxPicBox.Cursor = Cursors.Default
        End If
        MainFrm.ShowPlayPositionValues()

    End Sub

    Private Sub SingerPlayScaleDxPicBox_MouseLeave(sender As Object, e As System.EventArgs) Handles SingerPlayScaleDxPicBox.MouseLeave
        ' The leave routine runs before the box cursor is reset to default.
        SingerPlayMouseLeave()
        SingerPlayScaleDxPicBox.Cursor = Cursors.Default
    End Sub

#End Region

End Class
