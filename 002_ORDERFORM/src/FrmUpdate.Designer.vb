<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUpdate))
        Me.ProgressBarUpdate = New System.Windows.Forms.ProgressBar()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelNote5 = New System.Windows.Forms.Label()
        Me.LabelNote = New System.Windows.Forms.Label()
        Me.LabelNote1 = New System.Windows.Forms.Label()
        Me.LabelNote2 = New System.Windows.Forms.Label()
        Me.LabelNote4 = New System.Windows.Forms.Label()
        Me.LabelNote3 = New System.Windows.Forms.Label()
        Me.TimerUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.LabelLoad = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBarUpdate
        '
        Me.ProgressBarUpdate.Location = New System.Drawing.Point(12, 192)
        Me.ProgressBarUpdate.Name = "ProgressBarUpdate"
        Me.ProgressBarUpdate.Size = New System.Drawing.Size(574, 33)
        Me.ProgressBarUpdate.TabIndex = 0
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCopyright.Location = New System.Drawing.Point(9, 240)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(216, 13)
        Me.LabelCopyright.TabIndex = 1
        Me.LabelCopyright.Text = "(C) Copyright SELVITEC 2014 - 2017"
        '
        'LabelNote5
        '
        Me.LabelNote5.AutoSize = True
        Me.LabelNote5.BackColor = System.Drawing.Color.Transparent
        Me.LabelNote5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelNote5.Location = New System.Drawing.Point(12, 163)
        Me.LabelNote5.Name = "LabelNote5"
        Me.LabelNote5.Size = New System.Drawing.Size(177, 16)
        Me.LabelNote5.TabIndex = 2
        Me.LabelNote5.Text = "Đang tải dữ liệu và cập nhật :"
        '
        'LabelNote
        '
        Me.LabelNote.AutoSize = True
        Me.LabelNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelNote.Location = New System.Drawing.Point(201, 15)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(60, 17)
        Me.LabelNote.TabIndex = 3
        Me.LabelNote.Text = "CHÚ Ý:"
        '
        'LabelNote1
        '
        Me.LabelNote1.AutoSize = True
        Me.LabelNote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote1.Location = New System.Drawing.Point(186, 49)
        Me.LabelNote1.Name = "LabelNote1"
        Me.LabelNote1.Size = New System.Drawing.Size(337, 16)
        Me.LabelNote1.TabIndex = 3
        Me.LabelNote1.Text = "- Tắt các chương trình diệt vi rút trước khi cập nhật dữ liệu"
        '
        'LabelNote2
        '
        Me.LabelNote2.AutoSize = True
        Me.LabelNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote2.Location = New System.Drawing.Point(186, 75)
        Me.LabelNote2.Name = "LabelNote2"
        Me.LabelNote2.Size = New System.Drawing.Size(335, 16)
        Me.LabelNote2.TabIndex = 3
        Me.LabelNote2.Text = "- Không ngắt mạng, tắt nguồn điện hoặc nhấn phím ESC"
        Me.LabelNote2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNote4
        '
        Me.LabelNote4.AutoSize = True
        Me.LabelNote4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote4.Location = New System.Drawing.Point(186, 128)
        Me.LabelNote4.Name = "LabelNote4"
        Me.LabelNote4.Size = New System.Drawing.Size(367, 16)
        Me.LabelNote4.TabIndex = 3
        Me.LabelNote4.Text = "- Vui lòng đợi đến khi hoàn thiện việc cập nhật phiên bản mới "
        '
        'LabelNote3
        '
        Me.LabelNote3.AutoSize = True
        Me.LabelNote3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote3.Location = New System.Drawing.Point(186, 102)
        Me.LabelNote3.Name = "LabelNote3"
        Me.LabelNote3.Size = New System.Drawing.Size(378, 16)
        Me.LabelNote3.TabIndex = 3
        Me.LabelNote3.Text = "- Sau khi tải dữ liệu, chương trình sẽ tự khởi động lại để cập nhật"
        '
        'TimerUpdate
        '
        Me.TimerUpdate.Interval = 150
        '
        'LabelLoad
        '
        Me.LabelLoad.AutoSize = True
        Me.LabelLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoad.Location = New System.Drawing.Point(185, 164)
        Me.LabelLoad.Name = "LabelLoad"
        Me.LabelLoad.Size = New System.Drawing.Size(45, 16)
        Me.LabelLoad.TabIndex = 5
        Me.LabelLoad.Text = "100%"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 135)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'FrmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(599, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelLoad)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelNote3)
        Me.Controls.Add(Me.LabelNote4)
        Me.Controls.Add(Me.LabelNote2)
        Me.Controls.Add(Me.LabelNote1)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.LabelNote5)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.ProgressBarUpdate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ORDER FORM UPDATE - ĐANG CẬP NHẬT VUI LÒNG ĐỢI TRONG MỘT VÀI PHÚT..."
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBarUpdate As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelNote5 As System.Windows.Forms.Label
    Friend WithEvents LabelNote As System.Windows.Forms.Label
    Friend WithEvents LabelNote1 As System.Windows.Forms.Label
    Friend WithEvents LabelNote2 As System.Windows.Forms.Label
    Friend WithEvents LabelNote4 As System.Windows.Forms.Label
    Friend WithEvents LabelNote3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TimerUpdate As System.Windows.Forms.Timer
    Friend WithEvents LabelLoad As System.Windows.Forms.Label
End Class
