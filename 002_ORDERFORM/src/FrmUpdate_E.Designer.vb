<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdate_E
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUpdate_E))
        Me.LabelLoad = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelNote3 = New System.Windows.Forms.Label()
        Me.LabelNote4 = New System.Windows.Forms.Label()
        Me.LabelNote2 = New System.Windows.Forms.Label()
        Me.LabelNote1 = New System.Windows.Forms.Label()
        Me.LabelNote = New System.Windows.Forms.Label()
        Me.LabelNote5 = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.ProgressBarUpdateE = New System.Windows.Forms.ProgressBar()
        Me.TimerUpdateE = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelLoad
        '
        Me.LabelLoad.AutoSize = True
        Me.LabelLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLoad.Location = New System.Drawing.Point(203, 162)
        Me.LabelLoad.Name = "LabelLoad"
        Me.LabelLoad.Size = New System.Drawing.Size(45, 16)
        Me.LabelLoad.TabIndex = 15
        Me.LabelLoad.Text = "100%"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 135)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'LabelNote3
        '
        Me.LabelNote3.AutoSize = True
        Me.LabelNote3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote3.Location = New System.Drawing.Point(156, 100)
        Me.LabelNote3.Name = "LabelNote3"
        Me.LabelNote3.Size = New System.Drawing.Size(550, 16)
        Me.LabelNote3.TabIndex = 11
        Me.LabelNote3.Text = "- After loading the new data, the program will automatically restart to update in " & _
            "a few seconds"
        '
        'LabelNote4
        '
        Me.LabelNote4.AutoSize = True
        Me.LabelNote4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote4.Location = New System.Drawing.Point(156, 126)
        Me.LabelNote4.Name = "LabelNote4"
        Me.LabelNote4.Size = New System.Drawing.Size(316, 16)
        Me.LabelNote4.TabIndex = 12
        Me.LabelNote4.Text = "- Please wait until the automatic updates is complete"
        '
        'LabelNote2
        '
        Me.LabelNote2.AutoSize = True
        Me.LabelNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote2.Location = New System.Drawing.Point(156, 73)
        Me.LabelNote2.Name = "LabelNote2"
        Me.LabelNote2.Size = New System.Drawing.Size(409, 16)
        Me.LabelNote2.TabIndex = 13
        Me.LabelNote2.Text = "- Do not disconnect internet or turn off the power or press ESC  button"
        Me.LabelNote2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNote1
        '
        Me.LabelNote1.AutoSize = True
        Me.LabelNote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNote1.Location = New System.Drawing.Point(156, 47)
        Me.LabelNote1.Name = "LabelNote1"
        Me.LabelNote1.Size = New System.Drawing.Size(183, 16)
        Me.LabelNote1.TabIndex = 9
        Me.LabelNote1.Text = "- Turn off the Antivirus sofware"
        '
        'LabelNote
        '
        Me.LabelNote.AutoSize = True
        Me.LabelNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelNote.Location = New System.Drawing.Point(171, 13)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(56, 17)
        Me.LabelNote.TabIndex = 10
        Me.LabelNote.Text = "NOTE:"
        '
        'LabelNote5
        '
        Me.LabelNote5.AutoSize = True
        Me.LabelNote5.BackColor = System.Drawing.Color.Transparent
        Me.LabelNote5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelNote5.Location = New System.Drawing.Point(8, 162)
        Me.LabelNote5.Name = "LabelNote5"
        Me.LabelNote5.Size = New System.Drawing.Size(189, 16)
        Me.LabelNote5.TabIndex = 8
        Me.LabelNote5.Text = "Loading data and update :"
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCopyright.Location = New System.Drawing.Point(8, 235)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(216, 13)
        Me.LabelCopyright.TabIndex = 7
        Me.LabelCopyright.Text = "(C) Copyright Northwind Tools 2014 - 2017"
        '
        'ProgressBarUpdateE
        '
        Me.ProgressBarUpdateE.Location = New System.Drawing.Point(11, 190)
        Me.ProgressBarUpdateE.Name = "ProgressBarUpdateE"
        Me.ProgressBarUpdateE.Size = New System.Drawing.Size(695, 33)
        Me.ProgressBarUpdateE.TabIndex = 6
        '
        'TimerUpdateE
        '
        Me.TimerUpdateE.Interval = 150
        '
        'FrmUpdate_E
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(714, 254)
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
        Me.Controls.Add(Me.ProgressBarUpdateE)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmUpdate_E"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ORDER FORM UPDATE - Please wait a few minutes..."
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelLoad As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelNote3 As System.Windows.Forms.Label
    Friend WithEvents LabelNote4 As System.Windows.Forms.Label
    Friend WithEvents LabelNote2 As System.Windows.Forms.Label
    Friend WithEvents LabelNote1 As System.Windows.Forms.Label
    Friend WithEvents LabelNote As System.Windows.Forms.Label
    Friend WithEvents LabelNote5 As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents ProgressBarUpdateE As System.Windows.Forms.ProgressBar
    Friend WithEvents TimerUpdateE As Timer
End Class
