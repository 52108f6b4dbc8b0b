<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UploadBeatFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UploadBeatFrm))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.ColorPickerPicBox = New System.Windows.Forms.PictureBox()
        Me.ColorPaletteAnglePicBox = New System.Windows.Forms.PictureBox()
        CType(Me.ColorPickerPicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPaletteAnglePicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(1095, 638)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "&OK"
        '
        'ColorPickerPicBox
        '
        Me.ColorPickerPicBox.Image = CType(resources.GetObject("ColorPickerPicBox.Image"), System.Drawing.Image)
        Me.ColorPickerPicBox.Location = New System.Drawing.Point(12, 12)
        Me.ColorPickerPicBox.Name = "ColorPickerPicBox"
        Me.ColorPickerPicBox.Size = New System.Drawing.Size(358, 365)
        Me.ColorPickerPicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ColorPickerPicBox.TabIndex = 1
        Me.ColorPickerPicBox.TabStop = False
        '
        'ColorPaletteAnglePicBox
        '
        Me.ColorPaletteAnglePicBox.Image = CType(resources.GetObject("ColorPaletteAnglePicBox.Image"), System.Drawing.Image)
        Me.ColorPaletteAnglePicBox.Location = New System.Drawing.Point(957, 29)
        Me.ColorPaletteAnglePicBox.Name = "ColorPaletteAnglePicBox"
        Me.ColorPaletteAnglePicBox.Size = New System.Drawing.Size(160, 20)
        Me.ColorPaletteAnglePicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ColorPaletteAnglePicBox.TabIndex = 2
        Me.ColorPaletteAnglePicBox.TabStop = False
        Me.ColorPaletteAnglePicBox.Visible = False
        '
        'UploadBeatFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(1203, 673)
        Me.Controls.Add(Me.ColorPaletteAnglePicBox)
        Me.Controls.Add(Me.ColorPickerPicBox)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UploadBeatFrm"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Upload Your Beat to Server"
        CType(Me.ColorPickerPicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPaletteAnglePicBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorPickerPicBox As PictureBox
    Friend WithEvents ColorPaletteAnglePicBox As PictureBox
End Class
