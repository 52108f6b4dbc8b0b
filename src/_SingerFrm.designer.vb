<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _SingerFrm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_SingerFrm))
        Me.PlayTrackCursorLbl = New System.Windows.Forms.Label()
        Me.SingerToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'PlayTrackCursorLbl
        '
        Me.PlayTrackCursorLbl.AutoSize = True
        Me.PlayTrackCursorLbl.Location = New System.Drawing.Point(37, 17)
        Me.PlayTrackCursorLbl.Name = "PlayTrackCursorLbl"
        Me.PlayTrackCursorLbl.Size = New System.Drawing.Size(91, 13)
        Me.PlayTrackCursorLbl.TabIndex = 0
        Me.PlayTrackCursorLbl.Text = "Play Track Cursor"
        Me.PlayTrackCursorLbl.Visible = False
        '
        '_SingerFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.PlayTrackCursorLbl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "_SingerFrm"
        Me.Text = "_SingerFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PlayTrackCursorLbl As Label
    Friend WithEvents SingerToolTip As ToolTip

    Public WithEvents SingerDisplayDxPicBox As MyDirectXPictureBox
    Public WithEvents SingerMarginDxPicBox As MyDirectXPictureBox
    Public WithEvents SingerPlayScaleDxPicBox As MyDirectXPictureBox
End Class
