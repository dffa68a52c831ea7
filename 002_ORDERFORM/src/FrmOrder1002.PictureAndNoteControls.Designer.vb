Partial Class FrmOrder1002

    Friend WithEvents PictureBox_Carmeter As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_ADV As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Xucruakim As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Pincode As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CarPro As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PageMarket_E As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxNote As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_VAT As System.Windows.Forms.Label
    Friend WithEvents lblform As System.Windows.Forms.Label
    Friend WithEvents CheckConfirm As System.Windows.Forms.CheckBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents lblnotes As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelContact As System.Windows.Forms.Label
    Friend WithEvents ButtonDocuments As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Human As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonTraining1 As System.Windows.Forms.Button
End Class
