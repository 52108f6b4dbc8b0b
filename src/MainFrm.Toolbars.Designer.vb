Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrvThemeBtn As System.Windows.Forms.Button
    Friend WithEvents NxtThemeBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TopTrackPanel As System.Windows.Forms.Panel
    Friend WithEvents TopBeatEditPanel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents BeatBackBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents ThemeColorPanel As System.Windows.Forms.Panel
    Friend WithEvents ThemeColorTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ThemeBrightTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ThemeHueTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MidLbl As System.Windows.Forms.Label
    Friend WithEvents ThemeColorCloseBtn As System.Windows.Forms.Button
    Friend WithEvents ThemeColorRevertBtn As System.Windows.Forms.Button
    Friend WithEvents ThemeNumberLbl As System.Windows.Forms.Label
    Friend WithEvents TopSingerPanel As System.Windows.Forms.Panel
    Friend WithEvents MagicBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents FileSaveAsBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents FileSaveBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents FileOpenBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents FileNewBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents FileThemeBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents TopPanelDivider1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenSourceWaveBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents TopPanelDivider3 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents AboutBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents DemoOverlayPic As System.Windows.Forms.PictureBox
    Friend WithEvents UserNoteHourlyTimer As System.Windows.Forms.Timer
    Friend WithEvents SplashTimer As System.Windows.Forms.Timer
    Friend WithEvents FirstTimeActivateTimer As System.Windows.Forms.Timer
    Friend WithEvents HilightPic As System.Windows.Forms.PictureBox
    Friend WithEvents TopPanelDivider2 As System.Windows.Forms.PictureBox
    Friend WithEvents PlaySelectBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents PlayLoopBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents PlayStopBtnPic As System.Windows.Forms.PictureBox
    Friend WithEvents PlayBtnPic As System.Windows.Forms.PictureBox
End Class
