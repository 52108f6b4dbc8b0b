' Draws the form's two colour images in code: each routine creates a 32-bit ARGB bitmap, locks its
' pixels, lets a fill routine write through the buffer start, unlocks it and swaps it into a
' picture box, disposing the old image. The palette strip is drawn once on load, and the picker
' square is redrawn on each click, with the Angle field stepping between clicks.
Imports System.Drawing.Imaging

Public NotInheritable Class UploadBeatFrm


    ''' <summary>
    ''' Angle used for the next picker draw; the click handler steps it by 16 and wraps past 255
    ''' back to 0, so it cycles 0, 16, ..., 240.
    ''' </summary>
    Dim Angle As Integer = 0

    Private Sub UploadBeatFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PaletteColor()
    End Sub
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()

    End Sub

    Private Sub PaletteFill()

    End Sub

    Private Sub PaletteColor()
        Dim bm_dest As System.Drawing.Bitmap

        Const W As Integer = 160
        Const H As Integer = 20
        Const INDENT As Integer = 10

        ' Make the Bitmap.
        bm_dest = New Bitmap(W, H,
            System.Drawing.Imaging.PixelFormat.Format32bppArgb)

        ' Lock the Bitmapt into system memory.
        Dim destArea As Rectangle
        destArea.Width = W
        destArea.Height = H
        ' The rectangle's X and Y stay 0, so the lock covers the whole 160 by 20 bitmap; the fill
        ' routine writes through Scan0 and must finish before UnlockBits.
        Dim bm_dest_data As BitmapData =
            bm_dest.LockBits(destArea, Imaging.ImageLockMode.ReadWrite,
            PixelFormat.Format32bppArgb)

        CreateColorPaletteAnglePic(bm_dest_data.Scan0, W, H, INDENT)

        ' Unlock the Bitmap.
        bm_dest.UnlockBits(bm_dest_data)

        ColorPaletteAnglePicBox.Image.Dispose()

        ' Display the result.
        ColorPaletteAnglePicBox.Image = bm_dest
        ColorPaletteAnglePicBox.Refresh()

    End Sub
    Private Sub TestRGB(ByVal Angle As Integer)
        Dim bm_dest As System.Drawing.Bitmap

        Const W As Integer = 160
        Const H As Integer = 160
        Const INDENT_X As Integer = 20
        Const INDENT_Y As Integer = 20

        ' Make the Bitmap.
        bm_dest = New Bitmap(W, H,
            System.Drawing.Imaging.PixelFormat.Format32bppArgb)

        ' Lock the Bitmapt into system memory.
        Dim destArea As Rectangle
        destArea.Width = W
        destArea.Height = H
        Dim bm_dest_data As BitmapData =
            bm_dest.LockBits(destArea, Imaging.ImageLockMode.ReadWrite,
            PixelFormat.Format32bppArgb)

        CreateColorPalette(bm_dest_data.Scan0, W, H, INDENT_X, INDENT_Y, Angle)

        ' Unlock the Bitmap.
        bm_dest.UnlockBits(bm_dest_data)

        ColorPickerPicBox.Image.Dispose()

        ' Display the result.
        ColorPickerPicBox.Image = bm_dest
        ColorPickerPicBox.Refresh()
    End Sub

    Private Sub ColorPickerPicBox_Click(sender As Object, e As EventArgs) Handles ColorPickerPicBox.Click
        ' Draws with the current value before stepping it, so the first click uses 0.
        TestRGB(Angle)
        Angle += 16
        If Angle > 255 Then
            Angle = 0
        End If
    End Sub
End Class
