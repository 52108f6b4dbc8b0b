' Builds the program's main window: the constructor creates a status picture box, runs the
' designer setup, and then moves display surfaces and panels owned by other form objects onto this
' form. Panels that share the top band are placed at the origin, and a fixed series of
' BringToFront calls sets which controls draw above the others. The Resize handler keeps the
' transparent overlay sized to the singer header panel. The remaining fields hold state for the
' tempo buttons, demo overlays, the theme and the demos.
Imports System.Threading
Imports System.Math
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Xml.XPath
Imports System.IO.FileStream
Imports System.Type
Imports System.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False, but the constructor sets it True before any control is built.
    ''' </summary>
    Private WaitForUpdate As Boolean = False
    Private FormAndDllLoaded As Boolean = False
    Public WithEvents StatusDxPicBox As MyDirectXPictureBox
    Private WithEvents UserNoteBackgroundWorker As New ComponentModel.BackgroundWorker
    Dim OpenDemoContextMenu As New ContextMenu

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MetronomeNotesChk As System.Windows.Forms.CheckBox
    Friend WithEvents MetronomeNotesOffPic As System.Windows.Forms.PictureBox
    Friend WithEvents TransparentPanelFromClass As TransparentPanelClass
    Friend WithEvents HiddenPanelForTopPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents TempoMinusBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents TempoPlusBtnPic As System.Windows.Forms.PictureBox

    Sub New()

        WaitForUpdate = True

        StatusDxPicBox = New MyDirectXPictureBox
        With StatusDxPicBox
            .BackColor = System.Drawing.Color.Black
            .BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
            .BorderStyle = System.Windows.Forms.BorderStyle.None
            .ErrorImage = Nothing
            .InitialImage = Nothing
            .Size = New System.Drawing.Size(258, 66)
            ' Height is already 66 from the Size line above, so the box sits at Y =
            ' TopTrackPanelHeight - 66 and its bottom edge lines up with the bottom of the track
            ' header band; setting Size after this line would misplace it.
            .Location = New System.Drawing.Point(450, TopTrackPanelHeight - StatusDxPicBox.Height)
            .TabIndex = 3
            .TabStop = False

            .SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
            ' This is the final background colour, replacing the black assigned earlier in the
            ' same block.
            .BackColor = System.Drawing.Color.FromArgb(68, 114, 196)
            Controls.Add(StatusDxPicBox)
            .Visible = True
        End With

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Icon = My.Resources.ganapathy

        ' All three header panels share the origin, so they fill the same top band, each with its
        ' own height constant.
        TopTrackPanel.Location = New System.Drawing.Point(0, 0)
        TopTrackPanel.Height = TopTrackPanelHeight

        TopBeatEditPanel.Location = New System.Drawing.Point(0, 0)
        TopBeatEditPanel.Height = TopBeatEditPanelHeight

        TopSingerPanel.Location = New System.Drawing.Point(0, 0)
        TopSingerPanel.Height = TopSingerPanelHeight

        'Following lines added so these things are accessible in main form
        _SingerFrm.SingerDisplayDxPicBox.Parent = Me
        _SingerFrm.SingerMarginDxPicBox.Parent = Me
        _SingerFrm.SingerPlayScaleDxPicBox.Parent = Me
        _SingerFrm.SingerPlayScaleDxPicBox.BringToFront()
        _SingerFrm.SingerToolTip.UseAnimation = True

        _MagicSingerFrm.ParentPanel.Parent = Me
        _MagicSingerFrm.ParentPanel.Visible = False
        ' The Y value is the singer header height set above, so the panel starts directly under
        ' that header; that assignment must run before this one.
        _MagicSingerFrm.ParentPanel.Location = New System.Drawing.Point(0, TopSingerPanel.Height)

        _TracksFrm.TracksDisplayDxPicBox.Parent = Me
        _TracksFrm.TracksMarginDxPicBox.Parent = Me

        _BeatsEditFrm.SongBeatsDxPicBox.Parent = Me
        With _BeatsEditFrm.SongBeatsDxPicBox
            .Visible = False
            ' Both beat surfaces start hidden at the same spot below the beat-edit header, and
            ' only the edit surface gets an explicit height.
            .Location = New System.Drawing.Point(0, TopBeatEditPanelHeight)
            .BackColor = System.Drawing.Color.FromArgb(196, 114, 68)
        End With
        _BeatsEditFrm.EditBeatDxPicBox.Parent = Me
        With _BeatsEditFrm.EditBeatDxPicBox
            .Visible = False
            .Location = New System.Drawing.Point(0, TopBeatEditPanelHeight)
            .Height = BeatEditPanelHeight
            .BackColor = System.Drawing.Color.FromArgb(68, 114, 196)
        End With

        ' The local-beats and icon-maker panels start hidden at the origin, over the same top band
        ' as the headers.
        _BeatsLocalFrm.MainPanel.Parent = Me
        With _BeatsLocalFrm.MainPanel
            .Visible = False
            .Location = New System.Drawing.Point(0, 0)
        End With

        _IconMakerFrm.MainPanel.Parent = Me
        With _IconMakerFrm.MainPanel
            .Visible = False
            .Location = New System.Drawing.Point(0, 0)
        End With

        ' Parenting each position marker to its metronome picture makes the marker's Location
        ' relative to that picture.
        MetronomeFirstPosPic.Parent = MetronomeFirstPic
        MetronomeBeatsPosPic.Parent = MetronomeBeatsPic
        MetronomeNotesPosPic.Parent = MetronomeNotesPic

        ' Among sibling controls, each BringToFront places a control above those raised before it,
        ' so this overlay comes first and the highlight, dividers, labels and buttons raised
        ' afterwards draw over it, with DemoOverlayPic on top.
        TransparentPanelFromClass.Location = New System.Drawing.Point(0, 0)
        TransparentPanelFromClass.BringToFront()
        TransparentPanelFromClass.Refresh()

        HilightPic.BringToFront()

        TopPanelDivider1.BringToFront()
        TopPanelDivider2.BringToFront()
        TopPanelDivider3.BringToFront()

        CursorPositionLbl.BringToFront()
        PlayStartPositionLbl.BringToFront()
        PlayEndPositionLbl.BringToFront()

        FileOpenBtnPic.BringToFront()
        FileThemeBtnPic.BringToFront()
        HelpBtnPic.BringToFront()
        AboutBtnPic.BringToFront()
        DemoOverlayPic.BringToFront()
        CurrentMainMode = MainModeEnum.Singer
        'This is to avoid compiler thinking that CurrentMainMode is not used 

        CursorPositionLbl.Text = ""
        PlayStartPositionLbl.Text = ""
        PlayEndPositionLbl.Text = ""
    End Sub

    Private Sub TopSingerPanel_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopSingerPanel.Resize
        ' Since the overlay and the singer header both sit at the origin, matching their sizes
        ' makes the overlay cover the header exactly after every resize.
        TransparentPanelFromClass.Size = TopSingerPanel.Size
    End Sub

#Region "Tempo buttons"

    Private TempoIsMoving As Boolean
    Private TempoMoveDirection As Integer


#End Region


#Region "Demo overlays and theme"
    Dim OverlayPicCount As Integer = 10
    Dim OverlayPicPos As Integer = 0
    ''' <summary>
    ''' The VB bound is an upper index, so the array has 11 slots (0 to 10), sized once from the
    ''' value OverlayPicCount holds at initialisation.
    ''' </summary>
    Dim OverlayPicList(OverlayPicCount) As PictureBox
    Dim PrvCurThNo As Integer
    Dim PrvThemeHue As Integer
    Dim PrvThemeColor As Integer
    Dim PrvThemeBright As Integer

#End Region
#Region "Demo functions"
    Const DemoCount As Integer = 5
    ''' <summary>
    ''' Bound 5 gives six slots, 0 to 5, each Nothing until assigned.
    ''' </summary>
    Dim DemoResList(DemoCount) As String


#End Region

End Class
