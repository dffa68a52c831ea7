<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWU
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
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelInfo
        '
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.Location = New System.Drawing.Point(12, 9)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(496, 190)
        Me.LabelInfo.TabIndex = 0
        Me.LabelInfo.Text = "PAYMENT BY WESTERN UNION OR BANK TRANSFER (T/T IN ADVANCE)" & vbCrLf & vbCrLf & _
            " - Receiver: SELVITEC" & vbCrLf & _
            " - Amount: the total of payment on this order form, in USD" & vbCrLf & _
            " - Western Union: after sending, e-mail the MTCN number and the sender's name to sales@shop.example" & vbCrLf & _
            " - Bank transfer: ask sales@shop.example for the bank account and write your order number in the transfer note" & vbCrLf & _
            " - Hotline: +84 19000123"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(408, 205)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 30)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "OK"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'FrmWU
        '
        Me.AcceptButton = Me.ButtonClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 247)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmWU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SELVITEC - Western Union / Bank transfer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
