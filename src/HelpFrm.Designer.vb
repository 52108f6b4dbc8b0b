<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpFrm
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
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpImgPic = New System.Windows.Forms.PictureBox
        Me.IndexListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        CType(Me.HelpImgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'HelpImgPic
        '
        Me.HelpImgPic.BackColor = System.Drawing.Color.DimGray
        Me.HelpImgPic.Location = New System.Drawing.Point(220, 0)
        Me.HelpImgPic.Name = "HelpImgPic"
        Me.HelpImgPic.Size = New System.Drawing.Size(1000, 700)
        Me.HelpImgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HelpImgPic.TabIndex = 1
        Me.HelpImgPic.TabStop = False
        '
        'IndexListView
        '
        Me.IndexListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.IndexListView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndexListView.FullRowSelect = True
        Me.IndexListView.HideSelection = False
        Me.IndexListView.Location = New System.Drawing.Point(0, 0)
        Me.IndexListView.MultiSelect = False
        Me.IndexListView.Name = "IndexListView"
        Me.IndexListView.Size = New System.Drawing.Size(220, 548)
        Me.IndexListView.TabIndex = 2
        Me.IndexListView.UseCompatibleStateImageBehavior = False
        Me.IndexListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Help Index"
        Me.ColumnHeader1.Width = 185
        '
        'HelpFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1229, 707)
        Me.Controls.Add(Me.IndexListView)
        Me.Controls.Add(Me.HelpImgPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IxbeLio Songster Help"
        CType(Me.HelpImgPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents HelpImgPic As PictureBox
    Friend WithEvents IndexListView As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
End Class
