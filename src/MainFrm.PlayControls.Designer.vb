Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveWaveBtnPic As PictureBox
    Friend WithEvents PlayLoopPic As PictureBox
    Friend WithEvents PlayLoopNotPic As PictureBox
    Friend WithEvents PlayAllPic As PictureBox
    Friend WithEvents PlaySelectedPic As PictureBox
    Friend WithEvents MetronomeBtnPic As PictureBox
    Friend WithEvents TempoLbl As Label
    Friend WithEvents TempoDnBtnPic As PictureBox
    Friend WithEvents TempoUpBtnPic As PictureBox
    Friend WithEvents TempoAdjustTimer As Timer
    Friend WithEvents SwitchDispBarPic As PictureBox
    Friend WithEvents SwitchDispTimePic As PictureBox
    Friend WithEvents CursorPositionLbl As Label
    Friend WithEvents PlayEndPositionLbl As Label
    Friend WithEvents PlayStartPositionLbl As Label
    Friend WithEvents ScaleTypeBtnPic As PictureBox
    Friend WithEvents MetronomeOnPic As PictureBox
    Friend WithEvents MetronomeOffPic As PictureBox
    Friend WithEvents MetronomePopPnl As Panel
    Friend WithEvents ScaleTypePopPnl As Panel
    Friend WithEvents MetronomeChk As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents MetronomeNotesPic As PictureBox
    Friend WithEvents MetronomeBeatsPic As PictureBox
    Friend WithEvents MetronomeFirstPic As PictureBox
    Friend WithEvents MetronomeFirstPosPic As PictureBox
    Friend WithEvents CloseMetronomePop As PictureBox
    Friend WithEvents MetronomeNotesPosPic As PictureBox
    Friend WithEvents MetronomeBeatsPosPic As PictureBox
    Friend WithEvents ScaleBeatsPerBarDnBtnPic As PictureBox
    Friend WithEvents ScaleBeatsPerBarUpBtnPic As PictureBox
    Friend WithEvents ScaleBeatsPerBarLbl As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ScaleTypeSecondsOpn As RadioButton
    Friend WithEvents ScaleTypeBeatOpn As RadioButton
    Friend WithEvents CloseScaleTypePop As PictureBox
    Friend WithEvents ScaleBeatsSubDivDnBtnPic As PictureBox
    Friend WithEvents ScaleBeatsSubDivUpBtnPic As PictureBox
    Friend WithEvents ScaleBeatsSubDivLbl As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Metronome2Pic As PictureBox
End Class
