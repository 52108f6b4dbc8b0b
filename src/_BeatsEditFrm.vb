' Hosts two DirectX picture boxes: a song-beats view on the left and a beat editor on the right.
' The constructor creates and places both boxes before the designer code runs. Mouse-down events
' on each box are turned into a button code and passed, with the box-relative position, to
' BeatEditMouseDown or SongBeatsMouseDown. Every mouse move is passed on as a bare position to
' BeatEditMouseMove or SongBeatsMouseMove. Those four handlers live outside this class and share
' no state with it beyond these calls.
Partial Public Class _BeatsEditFrm
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind to whatever instance the constructor
    ''' assigns here.
    ''' </summary>
    Public WithEvents SongBeatsDxPicBox As MyDirectXPictureBox
    Public WithEvents EditBeatDxPicBox As MyDirectXPictureBox

    Public Sub New()

        ' Both boxes are added before InitializeComponent runs, which then sets the form's client
        ' size to 800 by 450. Below y = 120 the song box takes the left 250 pixels and the edit box
        ' the rest, so neither covers the other.
        SongBeatsDxPicBox = New MyDirectXPictureBox
        SongBeatsDxPicBox.BackColor = System.Drawing.Color.Black
        SongBeatsDxPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        SongBeatsDxPicBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        SongBeatsDxPicBox.ErrorImage = Nothing
        SongBeatsDxPicBox.InitialImage = Nothing
        SongBeatsDxPicBox.Location = New System.Drawing.Point(0, 120)
        SongBeatsDxPicBox.Size = New System.Drawing.Size(250, 330)
        ' TabStop is False, so the box is never reached with Tab, and sharing TabIndex 3 with the
        ' edit box does not affect tab order.
        SongBeatsDxPicBox.TabIndex = 3
        SongBeatsDxPicBox.TabStop = False
        ' Adding the box to Controls makes the form its parent, so it is disposed when the form is
        ' disposed.
        Me.Controls.Add(SongBeatsDxPicBox)
        SongBeatsDxPicBox.Visible = True

        EditBeatDxPicBox = New MyDirectXPictureBox
        EditBeatDxPicBox.BackColor = System.Drawing.Color.Black
        EditBeatDxPicBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        EditBeatDxPicBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        EditBeatDxPicBox.ErrorImage = Nothing
        EditBeatDxPicBox.InitialImage = Nothing
        EditBeatDxPicBox.Location = New System.Drawing.Point(250, 120)
        EditBeatDxPicBox.Size = New System.Drawing.Size(550, 330)
        EditBeatDxPicBox.TabIndex = 3
        EditBeatDxPicBox.TabStop = False
        Me.Controls.Add(EditBeatDxPicBox)
        EditBeatDxPicBox.Visible = True

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Sub InitilizeForm()

    End Sub

    Private Sub _BeatsEditFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Button codes are Left 1, Right 2, Middle 3, and 0 for any other button, such as the extra
    ''' side buttons. X and Y are relative to the edit box, whose top-left sits at form point (250,
    ''' 120). A click at form point (300, 150) therefore arrives as (50, 30).
    ''' </summary>
    Private Sub EditBeatDxPicBox_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles EditBeatDxPicBox.MouseDown
        Dim mb As Integer
        With e
            If .Button = Windows.Forms.MouseButtons.Left Then
                mb = 1
            ElseIf .Button = Windows.Forms.MouseButtons.Right Then
                mb = 2
            ElseIf .Button = Windows.Forms.MouseButtons.Middle Then
                mb = 3
            Else
                mb = 0
            End If

            Call BeatEditMouseDown(.X, .Y, mb)

        End With

    End Sub

    Private Sub EditBeatDxPicBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles EditBeatDxPicBox.MouseUp
        Dim mb As Integer
        With e
            If .Button = Windows.Forms.MouseButtons.Left Then
                mb = 1
            ElseIf .Button = Windows.Forms.MouseButtons.Right Then
                mb = 2
            ElseIf .Button = Windows.Forms.MouseButtons.Middle Then
                mb = 3
            Else
                mb = 0
            End If
        End With

    End Sub

    Private Sub EditBeatDxPicBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles EditBeatDxPicBox.MouseMove
        ' Called on every move, whether or not a button is held. No button code is sent, so the
        ' receiver must track the drag state itself.
        Call BeatEditMouseMove(e.X, e.Y)

    End Sub

    Private Sub EditBeatDxPicBox_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles EditBeatDxPicBox.MouseWheel

    End Sub

    ''' <summary>
    ''' This uses the same button codes as the edit box. Coordinates are relative to the song box at
    ''' form point (0, 120), so form point (10, 130) arrives as (10, 10).
    ''' </summary>
    Private Sub SongBeatsDxPicBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SongBeatsDxPicBox.MouseDown
        Dim mb As Integer
        With e
            If .Button = Windows.Forms.MouseButtons.Left Then
                mb = 1
            ElseIf .Button = Windows.Forms.MouseButtons.Right Then
                mb = 2
            ElseIf .Button = Windows.Forms.MouseButtons.Middle Then
                mb = 3
            Else
                mb = 0
            End If

            Call SongBeatsMouseDown(.X, .Y, mb)
        End With
    End Sub

    Private Sub SongBeatsDxPicBox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SongBeatsDxPicBox.MouseUp
        Dim mb As Integer
        With e
            If .Button = Windows.Forms.MouseButtons.Left Then
                mb = 1
            ElseIf .Button = Windows.Forms.MouseButtons.Right Then
                mb = 2
            ElseIf .Button = Windows.Forms.MouseButtons.Middle Then
                mb = 3
            Else
                mb = 0
            End If
        End With

    End Sub

    Private Sub SongBeatsDxPicBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SongBeatsDxPicBox.MouseMove
        Call SongBeatsMouseMove(e.X, e.Y)

    End Sub

    Private Sub SongBeatsDxPicBox_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SongBeatsDxPicBox.MouseWheel

    End Sub
End Class
