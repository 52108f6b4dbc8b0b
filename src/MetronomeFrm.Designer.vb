<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MetronomeFrm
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.FirstBeatKey1Num = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PlayBtn = New System.Windows.Forms.Button
        Me.FirstBeatKey2Num = New System.Windows.Forms.NumericUpDown
        Me.TempoLbl = New System.Windows.Forms.Label
        Me.BeatLbl = New System.Windows.Forms.Label
        Me.BeatTrackBar = New System.Windows.Forms.TrackBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TempoIncreaseBtn = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.TempoReduceBtn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.BeatKey2Num = New System.Windows.Forms.NumericUpDown
        Me.BeatKey1Num = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.NoteKey2Num = New System.Windows.Forms.NumericUpDown
        Me.NoteKey1Num = New System.Windows.Forms.NumericUpDown
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.NoteLbl = New System.Windows.Forms.Label
        Me.NoteTrackBar = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.FirstBeatKey1Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstBeatKey2Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeatTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.BeatKey2Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeatKey1Num, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NoteKey2Num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteKey1Num, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NoteTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(311, 273)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        Me.TableLayoutPanel1.Visible = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'FirstBeatKey1Num
        '
        Me.FirstBeatKey1Num.Location = New System.Drawing.Point(51, 21)
        Me.FirstBeatKey1Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FirstBeatKey1Num.Name = "FirstBeatKey1Num"
        Me.FirstBeatKey1Num.Size = New System.Drawing.Size(42, 20)
        Me.FirstBeatKey1Num.TabIndex = 1
        Me.FirstBeatKey1Num.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Key 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Key 2"
        '
        'PlayBtn
        '
        Me.PlayBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayBtn.Location = New System.Drawing.Point(372, 194)
        Me.PlayBtn.Name = "PlayBtn"
        Me.PlayBtn.Size = New System.Drawing.Size(86, 73)
        Me.PlayBtn.TabIndex = 4
        Me.PlayBtn.Text = "Play"
        '
        'FirstBeatKey2Num
        '
        Me.FirstBeatKey2Num.Location = New System.Drawing.Point(51, 47)
        Me.FirstBeatKey2Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FirstBeatKey2Num.Name = "FirstBeatKey2Num"
        Me.FirstBeatKey2Num.Size = New System.Drawing.Size(42, 20)
        Me.FirstBeatKey2Num.TabIndex = 1
        Me.FirstBeatKey2Num.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'TempoLbl
        '
        Me.TempoLbl.AutoSize = True
        Me.TempoLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempoLbl.Location = New System.Drawing.Point(178, 20)
        Me.TempoLbl.Name = "TempoLbl"
        Me.TempoLbl.Size = New System.Drawing.Size(101, 37)
        Me.TempoLbl.TabIndex = 5
        Me.TempoLbl.Text = "100%"
        '
        'BeatLbl
        '
        Me.BeatLbl.AutoSize = True
        Me.BeatLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeatLbl.Location = New System.Drawing.Point(226, 23)
        Me.BeatLbl.Name = "BeatLbl"
        Me.BeatLbl.Size = New System.Drawing.Size(30, 31)
        Me.BeatLbl.TabIndex = 5
        Me.BeatLbl.Text = "4"
        '
        'BeatTrackBar
        '
        Me.BeatTrackBar.Location = New System.Drawing.Point(10, 30)
        Me.BeatTrackBar.Maximum = 16
        Me.BeatTrackBar.Minimum = 1
        Me.BeatTrackBar.Name = "BeatTrackBar"
        Me.BeatTrackBar.Size = New System.Drawing.Size(212, 45)
        Me.BeatTrackBar.TabIndex = 6
        Me.BeatTrackBar.Value = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TempoIncreaseBtn)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TempoReduceBtn)
        Me.GroupBox1.Controls.Add(Me.TempoLbl)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 67)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'TempoIncreaseBtn
        '
        Me.TempoIncreaseBtn.Location = New System.Drawing.Point(308, 19)
        Me.TempoIncreaseBtn.Name = "TempoIncreaseBtn"
        Me.TempoIncreaseBtn.Size = New System.Drawing.Size(54, 41)
        Me.TempoIncreaseBtn.TabIndex = 6
        Me.TempoIncreaseBtn.Text = ">"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 25)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Tempo:"
        '
        'TempoReduceBtn
        '
        Me.TempoReduceBtn.Location = New System.Drawing.Point(120, 19)
        Me.TempoReduceBtn.Name = "TempoReduceBtn"
        Me.TempoReduceBtn.Size = New System.Drawing.Size(54, 41)
        Me.TempoReduceBtn.TabIndex = 6
        Me.TempoReduceBtn.Text = "<"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BeatLbl)
        Me.GroupBox2.Controls.Add(Me.BeatTrackBar)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(278, 79)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Beats:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.FirstBeatKey2Num)
        Me.GroupBox3.Controls.Add(Me.FirstBeatKey1Num)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(106, 80)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "First Beat:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.BeatKey2Num)
        Me.GroupBox4.Controls.Add(Me.BeatKey1Num)
        Me.GroupBox4.Location = New System.Drawing.Point(132, 187)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(106, 80)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Beat:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Key 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Key 1"
        '
        'BeatKey2Num
        '
        Me.BeatKey2Num.Location = New System.Drawing.Point(51, 47)
        Me.BeatKey2Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.BeatKey2Num.Name = "BeatKey2Num"
        Me.BeatKey2Num.Size = New System.Drawing.Size(42, 20)
        Me.BeatKey2Num.TabIndex = 1
        Me.BeatKey2Num.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        'BeatKey1Num
        '
        Me.BeatKey1Num.Location = New System.Drawing.Point(51, 21)
        Me.BeatKey1Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.BeatKey1Num.Name = "BeatKey1Num"
        Me.BeatKey1Num.Size = New System.Drawing.Size(42, 20)
        Me.BeatKey1Num.TabIndex = 1
        Me.BeatKey1Num.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.NoteKey2Num)
        Me.GroupBox5.Controls.Add(Me.NoteKey1Num)
        Me.GroupBox5.Location = New System.Drawing.Point(253, 187)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(106, 80)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Note:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Key 2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Key 1"
        '
        'NoteKey2Num
        '
        Me.NoteKey2Num.Location = New System.Drawing.Point(51, 47)
        Me.NoteKey2Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NoteKey2Num.Name = "NoteKey2Num"
        Me.NoteKey2Num.Size = New System.Drawing.Size(42, 20)
        Me.NoteKey2Num.TabIndex = 1
        Me.NoteKey2Num.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'NoteKey1Num
        '
        Me.NoteKey1Num.Location = New System.Drawing.Point(51, 21)
        Me.NoteKey1Num.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NoteKey1Num.Name = "NoteKey1Num"
        Me.NoteKey1Num.Size = New System.Drawing.Size(42, 20)
        Me.NoteKey1Num.TabIndex = 1
        Me.NoteKey1Num.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NoteLbl)
        Me.GroupBox6.Controls.Add(Me.NoteTrackBar)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(303, 85)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(157, 79)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Notes:"
        '
        'NoteLbl
        '
        Me.NoteLbl.AutoSize = True
        Me.NoteLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLbl.Location = New System.Drawing.Point(119, 23)
        Me.NoteLbl.Name = "NoteLbl"
        Me.NoteLbl.Size = New System.Drawing.Size(30, 31)
        Me.NoteLbl.TabIndex = 5
        Me.NoteLbl.Text = "4"
        '
        'NoteTrackBar
        '
        Me.NoteTrackBar.Location = New System.Drawing.Point(10, 30)
        Me.NoteTrackBar.Maximum = 4
        Me.NoteTrackBar.Minimum = 1
        Me.NoteTrackBar.Name = "NoteTrackBar"
        Me.NoteTrackBar.Size = New System.Drawing.Size(100, 45)
        Me.NoteTrackBar.TabIndex = 6
        Me.NoteTrackBar.Value = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(29, 277)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Beta testing Metronome"
        '
        'MetronomeFrm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(472, 316)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PlayBtn)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MetronomeFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Metronome"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.FirstBeatKey1Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstBeatKey2Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeatTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.BeatKey2Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeatKey1Num, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NoteKey2Num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteKey1Num, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NoteTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents FirstBeatKey1Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PlayBtn As System.Windows.Forms.Button
    Friend WithEvents FirstBeatKey2Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents TempoLbl As System.Windows.Forms.Label
    Friend WithEvents BeatLbl As System.Windows.Forms.Label
    Friend WithEvents BeatTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TempoIncreaseBtn As System.Windows.Forms.Button
    Friend WithEvents TempoReduceBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BeatKey2Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents BeatKey1Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NoteKey2Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents NoteKey1Num As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents NoteLbl As System.Windows.Forms.Label
    Friend WithEvents NoteTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
