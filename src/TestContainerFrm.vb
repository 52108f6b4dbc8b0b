''' <summary>
''' Shows a WAV file as two waveform pictures, left and right, which a native DLL draws straight
''' into locked bitmap memory. Selecting or loading a file runs LoadWaveFile, which passes the path
''' to the DLL and sizes the scrollbar from the returned sample count, and then DrawWaveFormImage
''' repaints both pictures. Load, scroll and zoom all redraw through DrawWaveFormImage. It rereads
''' the scrollbar and the zoom trackbar on each call, so those controls hold the start sample and
''' the zoom.
''' </summary>
Public Class TestContainerFrm
    ''' <summary>
    ''' StartSampNo is ByRef, so the DLL receives the variable's address and may write to it.
    ''' DrawWaveFormImage reloads the field from the scrollbar before every call.
    ''' </summary>
    Public Declare Function GetWaveFormProcessImage2 Lib "AlreLioDll.Dll" (ByVal BitMapPtr As IntPtr, ByVal ImgWidth As Integer,
        ByVal ImgHeight As Integer, ByRef StartSampNo As Integer, ByVal ZoomVal As Single, ByVal Channel As Integer) As Integer
    Public Declare Function GetWaveFormProcessImage Lib "AlreLioDll.Dll" (ByVal BitMapPtr As IntPtr,
        ByVal ImgWidth As Integer, ByVal ImgHeight As Integer, ByRef StartSampNo As Integer, ByVal ZoomVal As Single, ByVal Channel As Integer) As Integer
    ''' <summary>
    ''' Declared Unicode, so the path is marshalled as UTF-16. The return value is the sample count
    ''' that LoadWaveFile uses as the scrollbar maximum.
    ''' </summary>
    Public Declare Unicode Function LoadWaveFileToSource2 Lib "AlreLioDll.Dll" (ByRef WavFile As String) As Integer
    Public Declare Function TestPlayWaveForm Lib "AlreLioDll.Dll" () As Integer
    Private WaitForUpdate As Boolean = True
    Private Sub TestContainerFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WaitForUpdate = False
        DrawWaveFormImage()
    End Sub
    Private StartSampNo As Integer = 0
    Private ZoomValue As Single = 1.0!
    Private Sub TestContainerFrm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim NewWidth As Integer
        NewWidth = ClientSize.Width
        ' Keeps the scrollbar and both pictures at least 100 pixels wide even when the form is
        ' shrunk narrower.
        If NewWidth < 100 Then NewWidth = 100
        With HScrollBar1
            .Width = NewWidth
        End With
        With WaveFormLPic
            .Left = 0 : .Width = NewWidth
        End With
        With WaveFormRPic
            .Left = 0 : .Width = NewWidth
            .Height = WaveFormLPic.Height
        End With
    End Sub

    Private Sub DrawWaveFormImage()
        Dim ImgRect As Rectangle
        Dim BitmapData As Imaging.BitmapData
        ' The trackbar value is in tenths, so a value of 25 gives a zoom of 2.5.
        ZoomValue = ZoomTrackBar.Value / 10.0!
        StartSampNo = HScrollBar1.Value
        Dim ImgWidth As Integer
        Dim ImgHeight As Integer
        ImgWidth = WaveFormLPic.Width : ImgHeight = WaveFormLPic.Height
        ImgRect.Width = ImgWidth
        ImgRect.Height = ImgHeight
        Dim bm As Bitmap = New Bitmap(ImgWidth, ImgHeight, Imaging.PixelFormat.Format32bppArgb)
        ' Scan0 points at the locked pixel buffer and is valid only until UnlockBits, so the DLL
        ' must fill it between these two calls. The rectangle starts at 0,0 and covers the whole
        ' bitmap.
        BitmapData = bm.LockBits(ImgRect, Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        GetWaveFormProcessImage2(BitmapData.Scan0, ImgWidth, ImgHeight, StartSampNo, ZoomValue, 0)
        bm.UnlockBits(BitmapData)
        ' The previous bitmap is disposed before the new one is assigned, so repeated redraws do
        ' not pile up undisposed bitmaps.
        WaveFormLPic.Image.Dispose()
        WaveFormLPic.Image = bm
        WaveFormLPic.Refresh()
        ' A second bitmap is needed because the first one now belongs to WaveFormLPic. Channel
        ' argument 1 is drawn into the right-hand picture.
        bm = New Bitmap(ImgWidth, ImgHeight, Imaging.PixelFormat.Format32bppArgb)
        BitmapData = bm.LockBits(ImgRect, Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        GetWaveFormProcessImage2(BitmapData.Scan0, ImgWidth, ImgHeight, StartSampNo, ZoomValue, 1)
        bm.UnlockBits(BitmapData)
        WaveFormRPic.Image.Dispose()
        WaveFormRPic.Image = bm
        WaveFormRPic.Refresh()
    End Sub
    Private SamplesCount As Integer = 0
    Private Sub LoadWaveFile()
        SamplesCount = LoadWaveFileToSource2(SelWavFileLbl.Text)
        ' Value is reset to 0 before Maximum changes, so the position stays inside the new range.
        ' LargeChange equal to the picture width makes a page click move the start sample by as
        ' many samples as the picture is pixels wide.
        HScrollBar1.Value = 0
        HScrollBar1.Maximum = SamplesCount
        HScrollBar1.LargeChange = WaveFormLPic.Width
    End Sub
    Private Sub LoadWavBtn_Click(sender As Object, e As EventArgs) Handles LoadWavBtn.Click
        Cursor = Cursors.WaitCursor
        LoadWaveFile()
        DrawWaveFormImage()
        Cursor = Cursors.Default
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        WaitForUpdate = True
        DrawWaveFormImage()
        WaitForUpdate = False
    End Sub

    Private Sub SelWavFileBtn_Click(sender As Object, e As EventArgs) Handles SelWavFileBtn.Click
        Dim OpenFileDialog1 As OpenFileDialog = New OpenFileDialog
        Dim OpenFileName As String
        OpenFileDialog1.Filter = "wav files (*.wav)|*.wav|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OpenFileName = OpenFileDialog1.FileName
            SelWavFileLbl.Text = OpenFileName
            Cursor = Cursors.WaitCursor
            LoadWaveFile()
            DrawWaveFormImage()
            Cursor = Cursors.Default
        End If

    End Sub

    Private Sub ZoomTrackBar_Scroll(sender As Object, e As EventArgs) Handles ZoomTrackBar.Scroll
        WaitForUpdate = True
        DrawWaveFormImage()
        WaitForUpdate = False
    End Sub

    Private Sub PlayBtnPic_Click(sender As Object, e As EventArgs) Handles PlayBtnPic.Click
        TestPlayWaveForm()
    End Sub

End Class
