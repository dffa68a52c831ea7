Partial Class FrmOrder1002
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrder1002))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.opt_vietnam = New System.Windows.Forms.RadioButton()
        Me.opt_english = New System.Windows.Forms.RadioButton()
        Me.LblTimes = New System.Windows.Forms.Label()
        Me.LblLabordercode = New System.Windows.Forms.Label()
        Me.Lblbanner = New System.Windows.Forms.Label()
        Me.lblupdate = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.PageCustomer = New System.Windows.Forms.TabPage()
        Me.lblwindow = New System.Windows.Forms.Label()
        Me.LblResoScreen_h = New System.Windows.Forms.Label()
        Me.LblResoScreen_w = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblMainID = New System.Windows.Forms.Label()
        Me.LblHDDID = New System.Windows.Forms.Label()
        Me.LblECU = New System.Windows.Forms.Label()
        Me.LblCompName = New System.Windows.Forms.Label()
        Me.lblwin = New System.Windows.Forms.Label()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.lblemail = New System.Windows.Forms.Label()
        Me.txtcompany = New System.Windows.Forms.TextBox()
        Me.txtphone = New System.Windows.Forms.TextBox()
        Me.lblcompany = New System.Windows.Forms.Label()
        Me.lblphone = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lblname = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.PageItems = New System.Windows.Forms.TabPage()
        Me.ButtonTraining1 = New System.Windows.Forms.Button()
        Me.ButtonDocuments = New System.Windows.Forms.Button()
        Me.ButtonChecking = New System.Windows.Forms.Button()
        Me.ButtonTraining = New System.Windows.Forms.Button()
        Me.ButtonMoto = New System.Windows.Forms.Button()
        Me.ButtonAuto = New System.Windows.Forms.Button()
        Me.ButtonAllProducts = New System.Windows.Forms.Button()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.PageOder = New System.Windows.Forms.TabPage()
        Me.GroupBoxProduct = New System.Windows.Forms.GroupBox()
        Me.ListItems = New System.Windows.Forms.CheckedListBox()
        Me.GroupBoxFunction = New System.Windows.Forms.GroupBox()
        Me.ListFunction = New System.Windows.Forms.CheckedListBox()
        Me.GroupItem = New System.Windows.Forms.GroupBox()
        Me.OptVND = New System.Windows.Forms.RadioButton()
        Me.OptUSD = New System.Windows.Forms.RadioButton()
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.TextBoxItem3 = New System.Windows.Forms.TextBox()
        Me.Checkfreehand = New System.Windows.Forms.CheckBox()
        Me.TxtAmount3 = New System.Windows.Forms.TextBox()
        Me.TxtQty3 = New System.Windows.Forms.TextBox()
        Me.TxtRate3 = New System.Windows.Forms.TextBox()
        Me.TextBoxItem2 = New System.Windows.Forms.TextBox()
        Me.TxtAmount2 = New System.Windows.Forms.TextBox()
        Me.TxtQty2 = New System.Windows.Forms.TextBox()
        Me.TxtRate2 = New System.Windows.Forms.TextBox()
        Me.TextBoxItem1 = New System.Windows.Forms.TextBox()
        Me.lblbank = New System.Windows.Forms.Label()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.lblship = New System.Windows.Forms.Label()
        Me.lblweigh = New System.Windows.Forms.Label()
        Me.lblsubtotal = New System.Windows.Forms.Label()
        Me.TxtTotal = New System.Windows.Forms.TextBox()
        Me.TxtBank = New System.Windows.Forms.TextBox()
        Me.TxtWeigh = New System.Windows.Forms.TextBox()
        Me.TxtShip = New System.Windows.Forms.TextBox()
        Me.TxtSubtotal = New System.Windows.Forms.TextBox()
        Me.TxtAmount1 = New System.Windows.Forms.TextBox()
        Me.TxtQty1 = New System.Windows.Forms.TextBox()
        Me.TxtRate1 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.GroupPayment = New System.Windows.Forms.GroupBox()
        Me.OptWU = New System.Windows.Forms.RadioButton()
        Me.OptBank = New System.Windows.Forms.RadioButton()
        Me.OptCash = New System.Windows.Forms.RadioButton()
        Me.OptPaypal = New System.Windows.Forms.RadioButton()
        Me.GroupShip = New System.Windows.Forms.GroupBox()
        Me.CombCountries = New System.Windows.Forms.ComboBox()
        Me.lblcountry = New System.Windows.Forms.Label()
        Me.OptTnt = New System.Windows.Forms.RadioButton()
        Me.OptDhl = New System.Windows.Forms.RadioButton()
        Me.OptFedex = New System.Windows.Forms.RadioButton()
        Me.CheckViaemail = New System.Windows.Forms.CheckBox()
        Me.OptEms = New System.Windows.Forms.RadioButton()
        Me.OptAramex = New System.Windows.Forms.RadioButton()
        Me.OptDpex = New System.Windows.Forms.RadioButton()
        Me.GroupBoxNote = New System.Windows.Forms.GroupBox()
        Me.Lbl_VAT = New System.Windows.Forms.Label()
        Me.lblform = New System.Windows.Forms.Label()
        Me.CheckConfirm = New System.Windows.Forms.CheckBox()
        Me.txtnotes = New System.Windows.Forms.TextBox()
        Me.lblnotes = New System.Windows.Forms.Label()
        Me.PageMarket_V = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Pincode = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CarPro = New System.Windows.Forms.PictureBox()
        Me.PictureBox_ADV = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Xucruakim = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Carmeter = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Tranh = New System.Windows.Forms.PictureBox()
        Me.PictureBox_AutoScope = New System.Windows.Forms.PictureBox()
        Me.PictureBox_ODTool = New System.Windows.Forms.PictureBox()
        Me.PictureBox_PIAGIOO = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Motoscan = New System.Windows.Forms.PictureBox()
        Me.PictureBox_VE = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_KeyProgrammer = New System.Windows.Forms.PictureBox()
        Me.PictureBox_Human = New System.Windows.Forms.PictureBox()
        Me.PageMarket_E = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.ButtonPaypal = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelContact = New System.Windows.Forms.Label()
        Me.ButtonEmail = New System.Windows.Forms.Button()
        Me.ButtonWU = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.PageCustomer.SuspendLayout()
        Me.PageItems.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.PageOder.SuspendLayout()
        Me.GroupBoxProduct.SuspendLayout()
        Me.GroupBoxFunction.SuspendLayout()
        Me.GroupItem.SuspendLayout()
        Me.GroupPayment.SuspendLayout()
        Me.GroupShip.SuspendLayout()
        Me.GroupBoxNote.SuspendLayout()
        Me.PageMarket_V.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Pincode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CarPro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_ADV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Xucruakim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Carmeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Tranh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_AutoScope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_ODTool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_PIAGIOO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Motoscan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_VE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_KeyProgrammer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Human, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageMarket_E.SuspendLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "WU_logo.jpg")
        Me.ImageList1.Images.SetKeyName(1, "Custom-Icon-Design-Pretty-Office-9-Email-send.ico")
        Me.ImageList1.Images.SetKeyName(2, "email-send-icon.png")
        Me.ImageList1.Images.SetKeyName(3, "next 1.ico")
        Me.ImageList1.Images.SetKeyName(4, "WU_logo.jpg")
        Me.ImageList1.Images.SetKeyName(5, "Western-Union-icon.png")
        Me.ImageList1.Images.SetKeyName(6, "WU_logo.jpg")
        Me.ImageList1.Images.SetKeyName(7, "wu-digital.jpg")
        Me.ImageList1.Images.SetKeyName(8, "wu-round-512x512-super-large.ico")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.opt_vietnam)
        Me.GroupBox2.Controls.Add(Me.opt_english)
        Me.GroupBox2.Controls.Add(Me.LblTimes)
        Me.GroupBox2.Controls.Add(Me.LblLabordercode)
        Me.GroupBox2.Controls.Add(Me.Lblbanner)
        Me.GroupBox2.Controls.Add(Me.lblupdate)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(1, -4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1012, 67)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'opt_vietnam
        '
        Me.opt_vietnam.AutoSize = True
        Me.opt_vietnam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_vietnam.Location = New System.Drawing.Point(29, 43)
        Me.opt_vietnam.Name = "opt_vietnam"
        Me.opt_vietnam.Size = New System.Drawing.Size(89, 20)
        Me.opt_vietnam.TabIndex = 8
        Me.opt_vietnam.Text = "Việt Nam"
        Me.opt_vietnam.UseVisualStyleBackColor = True
        Me.opt_vietnam.Visible = False
        '
        'opt_english
        '
        Me.opt_english.AutoSize = True
        Me.opt_english.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_english.Location = New System.Drawing.Point(141, 43)
        Me.opt_english.Name = "opt_english"
        Me.opt_english.Size = New System.Drawing.Size(77, 20)
        Me.opt_english.TabIndex = 0
        Me.opt_english.Text = "English"
        Me.opt_english.UseVisualStyleBackColor = True
        Me.opt_english.Visible = False
        '
        'LblTimes
        '
        Me.LblTimes.AutoSize = True
        Me.LblTimes.Location = New System.Drawing.Point(772, 47)
        Me.LblTimes.Name = "LblTimes"
        Me.LblTimes.Size = New System.Drawing.Size(35, 13)
        Me.LblTimes.TabIndex = 7
        Me.LblTimes.Text = "Times"
        '
        'LblLabordercode
        '
        Me.LblLabordercode.AutoSize = True
        Me.LblLabordercode.Location = New System.Drawing.Point(589, 47)
        Me.LblLabordercode.Name = "LblLabordercode"
        Me.LblLabordercode.Size = New System.Drawing.Size(73, 13)
        Me.LblLabordercode.TabIndex = 7
        Me.LblLabordercode.Text = "Labordercode"
        '
        'Lblbanner
        '
        Me.Lblbanner.AutoSize = True
        Me.Lblbanner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lblbanner.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblbanner.ForeColor = System.Drawing.Color.Black
        Me.Lblbanner.Location = New System.Drawing.Point(320, 9)
        Me.Lblbanner.Name = "Lblbanner"
        Me.Lblbanner.Size = New System.Drawing.Size(565, 37)
        Me.Lblbanner.TabIndex = 7
        Me.Lblbanner.Text = "   REGISTRATION && ORDER FORM"
        '
        'lblupdate
        '
        Me.lblupdate.AutoSize = True
        Me.lblupdate.Location = New System.Drawing.Point(401, 47)
        Me.lblupdate.Name = "lblupdate"
        Me.lblupdate.Size = New System.Drawing.Size(106, 13)
        Me.lblupdate.TabIndex = 7
        Me.lblupdate.Text = "Update: 09/11/2017"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(236, 51)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 600
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.PageCustomer)
        Me.TabControl1.Controls.Add(Me.PageItems)
        Me.TabControl1.Location = New System.Drawing.Point(1, 79)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(275, 560)
        Me.TabControl1.TabIndex = 675
        '
        'PageCustomer
        '
        Me.PageCustomer.Controls.Add(Me.lblwindow)
        Me.PageCustomer.Controls.Add(Me.LblResoScreen_h)
        Me.PageCustomer.Controls.Add(Me.LblResoScreen_w)
        Me.PageCustomer.Controls.Add(Me.Label2)
        Me.PageCustomer.Controls.Add(Me.Label1)
        Me.PageCustomer.Controls.Add(Me.LblMainID)
        Me.PageCustomer.Controls.Add(Me.LblHDDID)
        Me.PageCustomer.Controls.Add(Me.LblECU)
        Me.PageCustomer.Controls.Add(Me.LblCompName)
        Me.PageCustomer.Controls.Add(Me.lblwin)
        Me.PageCustomer.Controls.Add(Me.lbladdress)
        Me.PageCustomer.Controls.Add(Me.txtemail)
        Me.PageCustomer.Controls.Add(Me.lblemail)
        Me.PageCustomer.Controls.Add(Me.txtcompany)
        Me.PageCustomer.Controls.Add(Me.txtphone)
        Me.PageCustomer.Controls.Add(Me.lblcompany)
        Me.PageCustomer.Controls.Add(Me.lblphone)
        Me.PageCustomer.Controls.Add(Me.txtname)
        Me.PageCustomer.Controls.Add(Me.lblname)
        Me.PageCustomer.Controls.Add(Me.txtaddress)
        Me.PageCustomer.Location = New System.Drawing.Point(4, 22)
        Me.PageCustomer.Name = "PageCustomer"
        Me.PageCustomer.Padding = New System.Windows.Forms.Padding(3)
        Me.PageCustomer.Size = New System.Drawing.Size(267, 534)
        Me.PageCustomer.TabIndex = 0
        Me.PageCustomer.Text = "Customer Infomation"
        Me.PageCustomer.UseVisualStyleBackColor = True
        '
        'lblwindow
        '
        Me.lblwindow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblwindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblwindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwindow.ForeColor = System.Drawing.Color.Black
        Me.lblwindow.Location = New System.Drawing.Point(8, 402)
        Me.lblwindow.Name = "lblwindow"
        Me.lblwindow.Size = New System.Drawing.Size(250, 20)
        Me.lblwindow.TabIndex = 37
        Me.lblwindow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblResoScreen_h
        '
        Me.LblResoScreen_h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResoScreen_h.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblResoScreen_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResoScreen_h.ForeColor = System.Drawing.Color.Black
        Me.LblResoScreen_h.Location = New System.Drawing.Point(132, 497)
        Me.LblResoScreen_h.Name = "LblResoScreen_h"
        Me.LblResoScreen_h.Size = New System.Drawing.Size(126, 20)
        Me.LblResoScreen_h.TabIndex = 33
        Me.LblResoScreen_h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblResoScreen_w
        '
        Me.LblResoScreen_w.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResoScreen_w.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblResoScreen_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResoScreen_w.ForeColor = System.Drawing.Color.Black
        Me.LblResoScreen_w.Location = New System.Drawing.Point(8, 497)
        Me.LblResoScreen_w.Name = "LblResoScreen_w"
        Me.LblResoScreen_w.Size = New System.Drawing.Size(125, 20)
        Me.LblResoScreen_w.TabIndex = 36
        Me.LblResoScreen_w.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(132, 478)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 20)
        Me.Label2.TabIndex = 35
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 478)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMainID
        '
        Me.LblMainID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMainID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblMainID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMainID.ForeColor = System.Drawing.Color.Black
        Me.LblMainID.Location = New System.Drawing.Point(8, 459)
        Me.LblMainID.Name = "LblMainID"
        Me.LblMainID.Size = New System.Drawing.Size(250, 20)
        Me.LblMainID.TabIndex = 29
        Me.LblMainID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblHDDID
        '
        Me.LblHDDID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblHDDID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblHDDID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHDDID.ForeColor = System.Drawing.Color.Black
        Me.LblHDDID.Location = New System.Drawing.Point(8, 440)
        Me.LblHDDID.Name = "LblHDDID"
        Me.LblHDDID.Size = New System.Drawing.Size(250, 20)
        Me.LblHDDID.TabIndex = 28
        Me.LblHDDID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblECU
        '
        Me.LblECU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblECU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblECU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblECU.ForeColor = System.Drawing.Color.Black
        Me.LblECU.Location = New System.Drawing.Point(8, 421)
        Me.LblECU.Name = "LblECU"
        Me.LblECU.Size = New System.Drawing.Size(250, 20)
        Me.LblECU.TabIndex = 31
        Me.LblECU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCompName
        '
        Me.LblCompName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCompName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCompName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompName.ForeColor = System.Drawing.Color.Black
        Me.LblCompName.Location = New System.Drawing.Point(8, 383)
        Me.LblCompName.Name = "LblCompName"
        Me.LblCompName.Size = New System.Drawing.Size(250, 20)
        Me.LblCompName.TabIndex = 30
        Me.LblCompName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblwin
        '
        Me.lblwin.AutoSize = True
        Me.lblwin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwin.ForeColor = System.Drawing.Color.Black
        Me.lblwin.Location = New System.Drawing.Point(8, 353)
        Me.lblwin.Name = "lblwin"
        Me.lblwin.Size = New System.Drawing.Size(193, 15)
        Me.lblwin.TabIndex = 32
        Me.lblwin.Text = "Your Computer Information * "
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladdress.ForeColor = System.Drawing.Color.Black
        Me.lbladdress.Location = New System.Drawing.Point(7, 199)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(166, 15)
        Me.lbladdress.TabIndex = 22
        Me.lbladdress.Text = "Address for the shipping "
        '
        'txtemail
        '
        Me.txtemail.BackColor = System.Drawing.Color.White
        Me.txtemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtemail.Location = New System.Drawing.Point(7, 165)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(250, 22)
        Me.txtemail.TabIndex = 26
        '
        'lblemail
        '
        Me.lblemail.AutoSize = True
        Me.lblemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemail.ForeColor = System.Drawing.Color.Black
        Me.lblemail.Location = New System.Drawing.Point(7, 145)
        Me.lblemail.Name = "lblemail"
        Me.lblemail.Size = New System.Drawing.Size(50, 15)
        Me.lblemail.TabIndex = 19
        Me.lblemail.Text = "Email*"
        '
        'txtcompany
        '
        Me.txtcompany.BackColor = System.Drawing.Color.White
        Me.txtcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcompany.Location = New System.Drawing.Point(7, 69)
        Me.txtcompany.Name = "txtcompany"
        Me.txtcompany.Size = New System.Drawing.Size(250, 22)
        Me.txtcompany.TabIndex = 24
        '
        'txtphone
        '
        Me.txtphone.BackColor = System.Drawing.Color.White
        Me.txtphone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtphone.Location = New System.Drawing.Point(7, 118)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.Size = New System.Drawing.Size(250, 22)
        Me.txtphone.TabIndex = 25
        '
        'lblcompany
        '
        Me.lblcompany.AutoSize = True
        Me.lblcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcompany.ForeColor = System.Drawing.Color.Black
        Me.lblcompany.Location = New System.Drawing.Point(7, 49)
        Me.lblcompany.Name = "lblcompany"
        Me.lblcompany.Size = New System.Drawing.Size(143, 15)
        Me.lblcompany.TabIndex = 20
        Me.lblcompany.Text = "Company (Workshop)"
        '
        'lblphone
        '
        Me.lblphone.AutoSize = True
        Me.lblphone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblphone.ForeColor = System.Drawing.Color.Black
        Me.lblphone.Location = New System.Drawing.Point(7, 97)
        Me.lblphone.Name = "lblphone"
        Me.lblphone.Size = New System.Drawing.Size(111, 15)
        Me.lblphone.TabIndex = 18
        Me.lblphone.Text = "Phone number *"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.White
        Me.txtname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(7, 23)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 22)
        Me.txtname.TabIndex = 123
        '
        'lblname
        '
        Me.lblname.AutoSize = True
        Me.lblname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.ForeColor = System.Drawing.Color.Black
        Me.lblname.Location = New System.Drawing.Point(7, 3)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(81, 15)
        Me.lblname.TabIndex = 21
        Me.lblname.Text = "Full name *"
        '
        'txtaddress
        '
        Me.txtaddress.BackColor = System.Drawing.Color.White
        Me.txtaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(7, 230)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(250, 112)
        Me.txtaddress.TabIndex = 27
        '
        'PageItems
        '
        Me.PageItems.Controls.Add(Me.ButtonTraining1)
        Me.PageItems.Controls.Add(Me.ButtonDocuments)
        Me.PageItems.Controls.Add(Me.ButtonChecking)
        Me.PageItems.Controls.Add(Me.ButtonTraining)
        Me.PageItems.Controls.Add(Me.ButtonMoto)
        Me.PageItems.Controls.Add(Me.ButtonAuto)
        Me.PageItems.Controls.Add(Me.ButtonAllProducts)
        Me.PageItems.Location = New System.Drawing.Point(4, 22)
        Me.PageItems.Name = "PageItems"
        Me.PageItems.Padding = New System.Windows.Forms.Padding(3)
        Me.PageItems.Size = New System.Drawing.Size(267, 534)
        Me.PageItems.TabIndex = 1
        Me.PageItems.Text = "Items"
        Me.PageItems.UseVisualStyleBackColor = True
        '
        'ButtonTraining1
        '
        Me.ButtonTraining1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTraining1.Enabled = False
        Me.ButtonTraining1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTraining1.Location = New System.Drawing.Point(8, 560)
        Me.ButtonTraining1.Name = "ButtonTraining1"
        Me.ButtonTraining1.Size = New System.Drawing.Size(252, 57)
        Me.ButtonTraining1.TabIndex = 37
        Me.ButtonTraining1.Text = "Training"
        Me.ButtonTraining1.UseVisualStyleBackColor = True
        '
        'ButtonDocuments
        '
        Me.ButtonDocuments.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDocuments.Enabled = False
        Me.ButtonDocuments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDocuments.Location = New System.Drawing.Point(8, 463)
        Me.ButtonDocuments.Name = "ButtonDocuments"
        Me.ButtonDocuments.Size = New System.Drawing.Size(252, 57)
        Me.ButtonDocuments.TabIndex = 36
        Me.ButtonDocuments.Text = "Technical Documents"
        Me.ButtonDocuments.UseVisualStyleBackColor = True
        '
        'ButtonChecking
        '
        Me.ButtonChecking.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonChecking.Enabled = False
        Me.ButtonChecking.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChecking.Location = New System.Drawing.Point(8, 372)
        Me.ButtonChecking.Name = "ButtonChecking"
        Me.ButtonChecking.Size = New System.Drawing.Size(252, 57)
        Me.ButtonChecking.TabIndex = 35
        Me.ButtonChecking.Text = "Measuring And Checking"
        Me.ButtonChecking.UseVisualStyleBackColor = True
        '
        'ButtonTraining
        '
        Me.ButtonTraining.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTraining.Enabled = False
        Me.ButtonTraining.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTraining.Location = New System.Drawing.Point(8, 281)
        Me.ButtonTraining.Name = "ButtonTraining"
        Me.ButtonTraining.Size = New System.Drawing.Size(252, 57)
        Me.ButtonTraining.TabIndex = 34
        Me.ButtonTraining.Text = "Vocational Trainers"
        Me.ButtonTraining.UseVisualStyleBackColor = True
        '
        'ButtonMoto
        '
        Me.ButtonMoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonMoto.Enabled = False
        Me.ButtonMoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoto.Location = New System.Drawing.Point(8, 190)
        Me.ButtonMoto.Name = "ButtonMoto"
        Me.ButtonMoto.Size = New System.Drawing.Size(252, 57)
        Me.ButtonMoto.TabIndex = 33
        Me.ButtonMoto.Text = "Motorcycle"
        Me.ButtonMoto.UseVisualStyleBackColor = True
        '
        'ButtonAuto
        '
        Me.ButtonAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAuto.Enabled = False
        Me.ButtonAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAuto.Location = New System.Drawing.Point(8, 99)
        Me.ButtonAuto.Name = "ButtonAuto"
        Me.ButtonAuto.Size = New System.Drawing.Size(252, 57)
        Me.ButtonAuto.TabIndex = 32
        Me.ButtonAuto.Text = "Automobile"
        Me.ButtonAuto.UseVisualStyleBackColor = True
        '
        'ButtonAllProducts
        '
        Me.ButtonAllProducts.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAllProducts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAllProducts.Enabled = False
        Me.ButtonAllProducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAllProducts.Location = New System.Drawing.Point(8, 8)
        Me.ButtonAllProducts.Name = "ButtonAllProducts"
        Me.ButtonAllProducts.Size = New System.Drawing.Size(252, 57)
        Me.ButtonAllProducts.TabIndex = 31
        Me.ButtonAllProducts.Text = "All Products"
        Me.ButtonAllProducts.UseVisualStyleBackColor = False
        '
        'TabControl2
        '
        Me.TabControl2.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl2.Controls.Add(Me.PageOder)
        Me.TabControl2.Controls.Add(Me.PageMarket_V)
        Me.TabControl2.Controls.Add(Me.PageMarket_E)
        Me.TabControl2.Location = New System.Drawing.Point(275, 79)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(745, 591)
        Me.TabControl2.TabIndex = 31
        '
        'PageOder
        '
        Me.PageOder.Controls.Add(Me.GroupBoxProduct)
        Me.PageOder.Controls.Add(Me.GroupBoxFunction)
        Me.PageOder.Controls.Add(Me.GroupItem)
        Me.PageOder.Controls.Add(Me.GroupPayment)
        Me.PageOder.Controls.Add(Me.GroupShip)
        Me.PageOder.Controls.Add(Me.GroupBoxNote)
        Me.PageOder.Location = New System.Drawing.Point(4, 4)
        Me.PageOder.Name = "PageOder"
        Me.PageOder.Padding = New System.Windows.Forms.Padding(3)
        Me.PageOder.Size = New System.Drawing.Size(737, 565)
        Me.PageOder.TabIndex = 0
        Me.PageOder.UseVisualStyleBackColor = True
        '
        'GroupBoxProduct
        '
        Me.GroupBoxProduct.BackColor = System.Drawing.Color.White
        Me.GroupBoxProduct.Controls.Add(Me.ListItems)
        Me.GroupBoxProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxProduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxProduct.Location = New System.Drawing.Point(314, -4)
        Me.GroupBoxProduct.Name = "GroupBoxProduct"
        Me.GroupBoxProduct.Size = New System.Drawing.Size(420, 246)
        Me.GroupBoxProduct.TabIndex = 684
        Me.GroupBoxProduct.TabStop = False
        Me.GroupBoxProduct.Text = "Choose the product"
        '
        'ListItems
        '
        Me.ListItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListItems.CheckOnClick = True
        Me.ListItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListItems.ForeColor = System.Drawing.Color.Black
        Me.ListItems.FormattingEnabled = True
        Me.ListItems.HorizontalScrollbar = True
        Me.ListItems.Location = New System.Drawing.Point(3, 16)
        Me.ListItems.Name = "ListItems"
        Me.ListItems.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListItems.Size = New System.Drawing.Size(414, 225)
        Me.ListItems.Sorted = True
        Me.ListItems.TabIndex = 21
        '
        'GroupBoxFunction
        '
        Me.GroupBoxFunction.BackColor = System.Drawing.Color.White
        Me.GroupBoxFunction.Controls.Add(Me.ListFunction)
        Me.GroupBoxFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFunction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxFunction.Location = New System.Drawing.Point(0, -4)
        Me.GroupBoxFunction.Name = "GroupBoxFunction"
        Me.GroupBoxFunction.Size = New System.Drawing.Size(311, 246)
        Me.GroupBoxFunction.TabIndex = 683
        Me.GroupBoxFunction.TabStop = False
        Me.GroupBoxFunction.Text = "Function and Application of SELVITEC Products"
        Me.GroupBoxFunction.Visible = False
        '
        'ListFunction
        '
        Me.ListFunction.BackColor = System.Drawing.Color.White
        Me.ListFunction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListFunction.CheckOnClick = True
        Me.ListFunction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListFunction.ForeColor = System.Drawing.Color.Black
        Me.ListFunction.FormattingEnabled = True
        Me.ListFunction.HorizontalScrollbar = True
        Me.ListFunction.Location = New System.Drawing.Point(2, 16)
        Me.ListFunction.Name = "ListFunction"
        Me.ListFunction.Size = New System.Drawing.Size(307, 225)
        Me.ListFunction.TabIndex = 21
        '
        'GroupItem
        '
        Me.GroupItem.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.GroupItem.Controls.Add(Me.OptVND)
        Me.GroupItem.Controls.Add(Me.OptUSD)
        Me.GroupItem.Controls.Add(Me.lblProduct)
        Me.GroupItem.Controls.Add(Me.TextBoxItem3)
        Me.GroupItem.Controls.Add(Me.Checkfreehand)
        Me.GroupItem.Controls.Add(Me.TxtAmount3)
        Me.GroupItem.Controls.Add(Me.TxtQty3)
        Me.GroupItem.Controls.Add(Me.TxtRate3)
        Me.GroupItem.Controls.Add(Me.TextBoxItem2)
        Me.GroupItem.Controls.Add(Me.TxtAmount2)
        Me.GroupItem.Controls.Add(Me.TxtQty2)
        Me.GroupItem.Controls.Add(Me.TxtRate2)
        Me.GroupItem.Controls.Add(Me.TextBoxItem1)
        Me.GroupItem.Controls.Add(Me.lblbank)
        Me.GroupItem.Controls.Add(Me.lbltotal)
        Me.GroupItem.Controls.Add(Me.lblship)
        Me.GroupItem.Controls.Add(Me.lblweigh)
        Me.GroupItem.Controls.Add(Me.lblsubtotal)
        Me.GroupItem.Controls.Add(Me.TxtTotal)
        Me.GroupItem.Controls.Add(Me.TxtBank)
        Me.GroupItem.Controls.Add(Me.TxtWeigh)
        Me.GroupItem.Controls.Add(Me.TxtShip)
        Me.GroupItem.Controls.Add(Me.TxtSubtotal)
        Me.GroupItem.Controls.Add(Me.TxtAmount1)
        Me.GroupItem.Controls.Add(Me.TxtQty1)
        Me.GroupItem.Controls.Add(Me.TxtRate1)
        Me.GroupItem.Controls.Add(Me.TextBox14)
        Me.GroupItem.Controls.Add(Me.TextBox10)
        Me.GroupItem.Controls.Add(Me.TextBox6)
        Me.GroupItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupItem.Location = New System.Drawing.Point(314, 245)
        Me.GroupItem.Name = "GroupItem"
        Me.GroupItem.Size = New System.Drawing.Size(422, 215)
        Me.GroupItem.TabIndex = 677
        Me.GroupItem.TabStop = False
        Me.GroupItem.Text = "REQUEST ITEMS"
        Me.GroupItem.Visible = False
        '
        'OptVND
        '
        Me.OptVND.AutoSize = True
        Me.OptVND.Checked = True
        Me.OptVND.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptVND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptVND.ForeColor = System.Drawing.Color.Black
        Me.OptVND.Location = New System.Drawing.Point(79, 189)
        Me.OptVND.Name = "OptVND"
        Me.OptVND.Size = New System.Drawing.Size(53, 19)
        Me.OptVND.TabIndex = 672
        Me.OptVND.TabStop = True
        Me.OptVND.Text = "VND"
        Me.OptVND.UseVisualStyleBackColor = True
        '
        'OptUSD
        '
        Me.OptUSD.AutoSize = True
        Me.OptUSD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptUSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptUSD.ForeColor = System.Drawing.Color.Black
        Me.OptUSD.Location = New System.Drawing.Point(15, 189)
        Me.OptUSD.Name = "OptUSD"
        Me.OptUSD.Size = New System.Drawing.Size(54, 19)
        Me.OptUSD.TabIndex = 671
        Me.OptUSD.Text = "USD"
        Me.OptUSD.UseVisualStyleBackColor = True
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.ForeColor = System.Drawing.Color.Black
        Me.lblProduct.Location = New System.Drawing.Point(-1, 18)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(428, 13)
        Me.lblProduct.TabIndex = 668
        Me.lblProduct.Text = "Part#                       Products *                                  Rate (U" & _
    "SD) Quantity * Amount (USD)"
        '
        'TextBoxItem3
        '
        Me.TextBoxItem3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBoxItem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItem3.Location = New System.Drawing.Point(22, 78)
        Me.TextBoxItem3.Multiline = True
        Me.TextBoxItem3.Name = "TextBoxItem3"
        Me.TextBoxItem3.ReadOnly = True
        Me.TextBoxItem3.Size = New System.Drawing.Size(229, 21)
        Me.TextBoxItem3.TabIndex = 367
        '
        'Checkfreehand
        '
        Me.Checkfreehand.AutoSize = True
        Me.Checkfreehand.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Checkfreehand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Checkfreehand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Checkfreehand.ForeColor = System.Drawing.Color.Black
        Me.Checkfreehand.Location = New System.Drawing.Point(134, 0)
        Me.Checkfreehand.Name = "Checkfreehand"
        Me.Checkfreehand.Size = New System.Drawing.Size(292, 17)
        Me.Checkfreehand.TabIndex = 670
        Me.Checkfreehand.Text = "Click here for modify of price if it have discount program !"
        Me.Checkfreehand.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Checkfreehand.UseVisualStyleBackColor = False
        '
        'TxtAmount3
        '
        Me.TxtAmount3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtAmount3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount3.Location = New System.Drawing.Point(350, 78)
        Me.TxtAmount3.Name = "TxtAmount3"
        Me.TxtAmount3.ReadOnly = True
        Me.TxtAmount3.Size = New System.Drawing.Size(65, 21)
        Me.TxtAmount3.TabIndex = 366
        Me.TxtAmount3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQty3
        '
        Me.TxtQty3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQty3.ForeColor = System.Drawing.Color.Black
        Me.TxtQty3.Location = New System.Drawing.Point(314, 78)
        Me.TxtQty3.Name = "TxtQty3"
        Me.TxtQty3.Size = New System.Drawing.Size(42, 21)
        Me.TxtQty3.TabIndex = 364
        Me.TxtQty3.Text = "1"
        Me.TxtQty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtRate3
        '
        Me.TxtRate3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtRate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRate3.Location = New System.Drawing.Point(250, 78)
        Me.TxtRate3.Name = "TxtRate3"
        Me.TxtRate3.ReadOnly = True
        Me.TxtRate3.Size = New System.Drawing.Size(65, 21)
        Me.TxtRate3.TabIndex = 365
        Me.TxtRate3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxItem2
        '
        Me.TextBoxItem2.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBoxItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItem2.Location = New System.Drawing.Point(22, 56)
        Me.TextBoxItem2.Multiline = True
        Me.TextBoxItem2.Name = "TextBoxItem2"
        Me.TextBoxItem2.ReadOnly = True
        Me.TextBoxItem2.Size = New System.Drawing.Size(229, 21)
        Me.TextBoxItem2.TabIndex = 363
        '
        'TxtAmount2
        '
        Me.TxtAmount2.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtAmount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount2.Location = New System.Drawing.Point(350, 56)
        Me.TxtAmount2.Name = "TxtAmount2"
        Me.TxtAmount2.ReadOnly = True
        Me.TxtAmount2.Size = New System.Drawing.Size(65, 21)
        Me.TxtAmount2.TabIndex = 362
        Me.TxtAmount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQty2
        '
        Me.TxtQty2.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQty2.ForeColor = System.Drawing.Color.Black
        Me.TxtQty2.Location = New System.Drawing.Point(314, 56)
        Me.TxtQty2.Name = "TxtQty2"
        Me.TxtQty2.Size = New System.Drawing.Size(42, 21)
        Me.TxtQty2.TabIndex = 360
        Me.TxtQty2.Text = "1"
        Me.TxtQty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtRate2
        '
        Me.TxtRate2.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRate2.Location = New System.Drawing.Point(250, 56)
        Me.TxtRate2.Name = "TxtRate2"
        Me.TxtRate2.ReadOnly = True
        Me.TxtRate2.Size = New System.Drawing.Size(65, 21)
        Me.TxtRate2.TabIndex = 361
        Me.TxtRate2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxItem1
        '
        Me.TextBoxItem1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBoxItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItem1.Location = New System.Drawing.Point(22, 34)
        Me.TextBoxItem1.Multiline = True
        Me.TextBoxItem1.Name = "TextBoxItem1"
        Me.TextBoxItem1.ReadOnly = True
        Me.TextBoxItem1.Size = New System.Drawing.Size(229, 21)
        Me.TextBoxItem1.TabIndex = 359
        '
        'lblbank
        '
        Me.lblbank.AutoSize = True
        Me.lblbank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbank.ForeColor = System.Drawing.Color.Black
        Me.lblbank.Location = New System.Drawing.Point(154, 170)
        Me.lblbank.Name = "lblbank"
        Me.lblbank.Size = New System.Drawing.Size(150, 15)
        Me.lblbank.TabIndex = 5
        Me.lblbank.Text = "Bank trans. fee (USD):"
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.ForeColor = System.Drawing.Color.Black
        Me.lbltotal.Location = New System.Drawing.Point(154, 192)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(160, 15)
        Me.lbltotal.TabIndex = 5
        Me.lbltotal.Text = "Total of payment (USD):"
        '
        'lblship
        '
        Me.lblship.AutoSize = True
        Me.lblship.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblship.ForeColor = System.Drawing.Color.Black
        Me.lblship.Location = New System.Drawing.Point(154, 148)
        Me.lblship.Name = "lblship"
        Me.lblship.Size = New System.Drawing.Size(135, 15)
        Me.lblship.TabIndex = 5
        Me.lblship.Text = "Shipping fee (USD):"
        '
        'lblweigh
        '
        Me.lblweigh.AutoSize = True
        Me.lblweigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblweigh.ForeColor = System.Drawing.Color.Black
        Me.lblweigh.Location = New System.Drawing.Point(154, 124)
        Me.lblweigh.Name = "lblweigh"
        Me.lblweigh.Size = New System.Drawing.Size(100, 15)
        Me.lblweigh.TabIndex = 5
        Me.lblweigh.Text = "Weigh (Gram):"
        '
        'lblsubtotal
        '
        Me.lblsubtotal.AutoSize = True
        Me.lblsubtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsubtotal.ForeColor = System.Drawing.Color.Black
        Me.lblsubtotal.Location = New System.Drawing.Point(154, 101)
        Me.lblsubtotal.Name = "lblsubtotal"
        Me.lblsubtotal.Size = New System.Drawing.Size(111, 15)
        Me.lblsubtotal.TabIndex = 5
        Me.lblsubtotal.Text = "Sub total (USD):"
        '
        'TxtTotal
        '
        Me.TxtTotal.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.ForeColor = System.Drawing.Color.DarkRed
        Me.TxtTotal.Location = New System.Drawing.Point(315, 189)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.ReadOnly = True
        Me.TxtTotal.Size = New System.Drawing.Size(100, 21)
        Me.TxtTotal.TabIndex = 127
        Me.TxtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBank
        '
        Me.TxtBank.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBank.Location = New System.Drawing.Point(315, 167)
        Me.TxtBank.Name = "TxtBank"
        Me.TxtBank.ReadOnly = True
        Me.TxtBank.Size = New System.Drawing.Size(100, 21)
        Me.TxtBank.TabIndex = 126
        Me.TxtBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWeigh
        '
        Me.TxtWeigh.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtWeigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWeigh.Location = New System.Drawing.Point(315, 123)
        Me.TxtWeigh.Name = "TxtWeigh"
        Me.TxtWeigh.ReadOnly = True
        Me.TxtWeigh.Size = New System.Drawing.Size(100, 21)
        Me.TxtWeigh.TabIndex = 124
        Me.TxtWeigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtShip
        '
        Me.TxtShip.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtShip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtShip.Location = New System.Drawing.Point(315, 145)
        Me.TxtShip.Name = "TxtShip"
        Me.TxtShip.ReadOnly = True
        Me.TxtShip.Size = New System.Drawing.Size(100, 21)
        Me.TxtShip.TabIndex = 125
        Me.TxtShip.Text = "0"
        Me.TxtShip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSubtotal
        '
        Me.TxtSubtotal.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtSubtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSubtotal.Location = New System.Drawing.Point(315, 101)
        Me.TxtSubtotal.Name = "TxtSubtotal"
        Me.TxtSubtotal.ReadOnly = True
        Me.TxtSubtotal.Size = New System.Drawing.Size(100, 21)
        Me.TxtSubtotal.TabIndex = 123
        Me.TxtSubtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAmount1
        '
        Me.TxtAmount1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtAmount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAmount1.Location = New System.Drawing.Point(350, 34)
        Me.TxtAmount1.Name = "TxtAmount1"
        Me.TxtAmount1.ReadOnly = True
        Me.TxtAmount1.Size = New System.Drawing.Size(65, 21)
        Me.TxtAmount1.TabIndex = 332
        Me.TxtAmount1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtQty1
        '
        Me.TxtQty1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQty1.ForeColor = System.Drawing.Color.Black
        Me.TxtQty1.Location = New System.Drawing.Point(314, 34)
        Me.TxtQty1.Name = "TxtQty1"
        Me.TxtQty1.Size = New System.Drawing.Size(42, 21)
        Me.TxtQty1.TabIndex = 13
        Me.TxtQty1.Text = "1"
        Me.TxtQty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtRate1
        '
        Me.TxtRate1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TxtRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRate1.Location = New System.Drawing.Point(250, 34)
        Me.TxtRate1.Name = "TxtRate1"
        Me.TxtRate1.ReadOnly = True
        Me.TxtRate1.Size = New System.Drawing.Size(65, 21)
        Me.TxtRate1.TabIndex = 331
        Me.TxtRate1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(3, 78)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(20, 21)
        Me.TextBox14.TabIndex = 358
        Me.TextBox14.Text = "3"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(3, 56)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(20, 21)
        Me.TextBox10.TabIndex = 357
        Me.TextBox10.Text = "2"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 34)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(20, 21)
        Me.TextBox6.TabIndex = 356
        Me.TextBox6.Text = "1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupPayment
        '
        Me.GroupPayment.Controls.Add(Me.OptWU)
        Me.GroupPayment.Controls.Add(Me.OptBank)
        Me.GroupPayment.Controls.Add(Me.OptCash)
        Me.GroupPayment.Controls.Add(Me.OptPaypal)
        Me.GroupPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPayment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupPayment.Location = New System.Drawing.Point(0, 245)
        Me.GroupPayment.Name = "GroupPayment"
        Me.GroupPayment.Size = New System.Drawing.Size(311, 87)
        Me.GroupPayment.TabIndex = 675
        Me.GroupPayment.TabStop = False
        Me.GroupPayment.Text = "REQUEST PAYMENT"
        Me.GroupPayment.Visible = False
        '
        'OptWU
        '
        Me.OptWU.AutoSize = True
        Me.OptWU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptWU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptWU.ForeColor = System.Drawing.Color.Black
        Me.OptWU.Location = New System.Drawing.Point(11, 56)
        Me.OptWU.Name = "OptWU"
        Me.OptWU.Size = New System.Drawing.Size(119, 19)
        Me.OptWU.TabIndex = 24
        Me.OptWU.Text = "Western Union"
        Me.OptWU.UseVisualStyleBackColor = True
        '
        'OptBank
        '
        Me.OptBank.AutoSize = True
        Me.OptBank.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptBank.ForeColor = System.Drawing.Color.Black
        Me.OptBank.Location = New System.Drawing.Point(177, 26)
        Me.OptBank.Name = "OptBank"
        Me.OptBank.Size = New System.Drawing.Size(118, 19)
        Me.OptBank.TabIndex = 23
        Me.OptBank.Text = "T/T in Advance"
        Me.OptBank.UseVisualStyleBackColor = True
        '
        'OptCash
        '
        Me.OptCash.AutoSize = True
        Me.OptCash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptCash.ForeColor = System.Drawing.Color.Black
        Me.OptCash.Location = New System.Drawing.Point(177, 56)
        Me.OptCash.Name = "OptCash"
        Me.OptCash.Size = New System.Drawing.Size(57, 19)
        Me.OptCash.TabIndex = 25
        Me.OptCash.Text = "Cash"
        Me.OptCash.UseVisualStyleBackColor = True
        '
        'OptPaypal
        '
        Me.OptPaypal.AutoSize = True
        Me.OptPaypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptPaypal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptPaypal.ForeColor = System.Drawing.Color.Black
        Me.OptPaypal.Location = New System.Drawing.Point(10, 27)
        Me.OptPaypal.Name = "OptPaypal"
        Me.OptPaypal.Size = New System.Drawing.Size(134, 19)
        Me.OptPaypal.TabIndex = 22
        Me.OptPaypal.Text = "Paypal  (Fee 5%)"
        Me.OptPaypal.UseVisualStyleBackColor = True
        '
        'GroupShip
        '
        Me.GroupShip.BackColor = System.Drawing.Color.White
        Me.GroupShip.Controls.Add(Me.CombCountries)
        Me.GroupShip.Controls.Add(Me.lblcountry)
        Me.GroupShip.Controls.Add(Me.OptTnt)
        Me.GroupShip.Controls.Add(Me.OptDhl)
        Me.GroupShip.Controls.Add(Me.OptFedex)
        Me.GroupShip.Controls.Add(Me.CheckViaemail)
        Me.GroupShip.Controls.Add(Me.OptEms)
        Me.GroupShip.Controls.Add(Me.OptAramex)
        Me.GroupShip.Controls.Add(Me.OptDpex)
        Me.GroupShip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupShip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupShip.Location = New System.Drawing.Point(0, 333)
        Me.GroupShip.Name = "GroupShip"
        Me.GroupShip.Size = New System.Drawing.Size(311, 126)
        Me.GroupShip.TabIndex = 676
        Me.GroupShip.TabStop = False
        Me.GroupShip.Text = "REQUEST SHIPPING"
        Me.GroupShip.Visible = False
        '
        'CombCountries
        '
        Me.CombCountries.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CombCountries.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CombCountries.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CombCountries.FormattingEnabled = True
        Me.CombCountries.Location = New System.Drawing.Point(132, 16)
        Me.CombCountries.Name = "CombCountries"
        Me.CombCountries.Size = New System.Drawing.Size(172, 24)
        Me.CombCountries.TabIndex = 679
        '
        'lblcountry
        '
        Me.lblcountry.AutoSize = True
        Me.lblcountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcountry.ForeColor = System.Drawing.Color.Black
        Me.lblcountry.Location = New System.Drawing.Point(6, 20)
        Me.lblcountry.Name = "lblcountry"
        Me.lblcountry.Size = New System.Drawing.Size(120, 15)
        Me.lblcountry.TabIndex = 678
        Me.lblcountry.Text = "Ship to country * :"
        '
        'OptTnt
        '
        Me.OptTnt.AutoSize = True
        Me.OptTnt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptTnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptTnt.ForeColor = System.Drawing.Color.Black
        Me.OptTnt.Location = New System.Drawing.Point(234, 71)
        Me.OptTnt.Name = "OptTnt"
        Me.OptTnt.Size = New System.Drawing.Size(51, 19)
        Me.OptTnt.TabIndex = 31
        Me.OptTnt.Text = "TNT"
        Me.OptTnt.UseVisualStyleBackColor = True
        '
        'OptDhl
        '
        Me.OptDhl.AutoSize = True
        Me.OptDhl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptDhl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptDhl.ForeColor = System.Drawing.Color.Black
        Me.OptDhl.Location = New System.Drawing.Point(116, 72)
        Me.OptDhl.Name = "OptDhl"
        Me.OptDhl.Size = New System.Drawing.Size(53, 19)
        Me.OptDhl.TabIndex = 30
        Me.OptDhl.Text = "DHL"
        Me.OptDhl.UseVisualStyleBackColor = True
        '
        'OptFedex
        '
        Me.OptFedex.AutoSize = True
        Me.OptFedex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptFedex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptFedex.ForeColor = System.Drawing.Color.Black
        Me.OptFedex.Location = New System.Drawing.Point(12, 71)
        Me.OptFedex.Name = "OptFedex"
        Me.OptFedex.Size = New System.Drawing.Size(70, 19)
        Me.OptFedex.TabIndex = 29
        Me.OptFedex.Text = "FEDEX"
        Me.OptFedex.UseVisualStyleBackColor = True
        '
        'CheckViaemail
        '
        Me.CheckViaemail.AutoSize = True
        Me.CheckViaemail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckViaemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckViaemail.ForeColor = System.Drawing.Color.Black
        Me.CheckViaemail.Location = New System.Drawing.Point(11, 98)
        Me.CheckViaemail.Name = "CheckViaemail"
        Me.CheckViaemail.Size = New System.Drawing.Size(277, 19)
        Me.CheckViaemail.TabIndex = 680
        Me.CheckViaemail.Text = "Choice download file via Internet only ?"
        Me.CheckViaemail.UseVisualStyleBackColor = True
        '
        'OptEms
        '
        Me.OptEms.AutoSize = True
        Me.OptEms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptEms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptEms.ForeColor = System.Drawing.Color.Black
        Me.OptEms.Location = New System.Drawing.Point(234, 43)
        Me.OptEms.Name = "OptEms"
        Me.OptEms.Size = New System.Drawing.Size(55, 19)
        Me.OptEms.TabIndex = 28
        Me.OptEms.Text = "EMS"
        Me.OptEms.UseVisualStyleBackColor = True
        '
        'OptAramex
        '
        Me.OptAramex.AutoSize = True
        Me.OptAramex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptAramex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptAramex.ForeColor = System.Drawing.Color.Black
        Me.OptAramex.Location = New System.Drawing.Point(116, 43)
        Me.OptAramex.Name = "OptAramex"
        Me.OptAramex.Size = New System.Drawing.Size(81, 19)
        Me.OptAramex.TabIndex = 27
        Me.OptAramex.Text = "ARAMEX"
        Me.OptAramex.UseVisualStyleBackColor = True
        '
        'OptDpex
        '
        Me.OptDpex.AutoSize = True
        Me.OptDpex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptDpex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptDpex.ForeColor = System.Drawing.Color.Black
        Me.OptDpex.Location = New System.Drawing.Point(12, 43)
        Me.OptDpex.Name = "OptDpex"
        Me.OptDpex.Size = New System.Drawing.Size(62, 19)
        Me.OptDpex.TabIndex = 26
        Me.OptDpex.Text = "DPEX"
        Me.OptDpex.UseVisualStyleBackColor = True
        '
        'GroupBoxNote
        '
        Me.GroupBoxNote.Controls.Add(Me.Lbl_VAT)
        Me.GroupBoxNote.Controls.Add(Me.lblform)
        Me.GroupBoxNote.Controls.Add(Me.CheckConfirm)
        Me.GroupBoxNote.Controls.Add(Me.txtnotes)
        Me.GroupBoxNote.Controls.Add(Me.lblnotes)
        Me.GroupBoxNote.Location = New System.Drawing.Point(0, 458)
        Me.GroupBoxNote.Name = "GroupBoxNote"
        Me.GroupBoxNote.Size = New System.Drawing.Size(734, 97)
        Me.GroupBoxNote.TabIndex = 685
        Me.GroupBoxNote.TabStop = False
        '
        'Lbl_VAT
        '
        Me.Lbl_VAT.AutoSize = True
        Me.Lbl_VAT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VAT.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_VAT.Location = New System.Drawing.Point(9, 23)
        Me.Lbl_VAT.Name = "Lbl_VAT"
        Me.Lbl_VAT.Size = New System.Drawing.Size(616, 15)
        Me.Lbl_VAT.TabIndex = 690
        Me.Lbl_VAT.Text = "------> Quotation does not include value added tax (VAT) collected according to yo" & _
    "ur local policy"
        Me.Lbl_VAT.Visible = False
        '
        'lblform
        '
        Me.lblform.AutoSize = True
        Me.lblform.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblform.ForeColor = System.Drawing.Color.Navy
        Me.lblform.Location = New System.Drawing.Point(9, 8)
        Me.lblform.Name = "lblform"
        Me.lblform.Size = New System.Drawing.Size(649, 15)
        Me.lblform.TabIndex = 689
        Me.lblform.Text = "------> If product is software, you must make this Form on computer, which will us" & _
    "e to install software"
        Me.lblform.Visible = False
        '
        'CheckConfirm
        '
        Me.CheckConfirm.AutoSize = True
        Me.CheckConfirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckConfirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckConfirm.Location = New System.Drawing.Point(12, 40)
        Me.CheckConfirm.Name = "CheckConfirm"
        Me.CheckConfirm.Size = New System.Drawing.Size(622, 19)
        Me.CheckConfirm.TabIndex = 688
        Me.CheckConfirm.Text = "Please take note here to confirm that you have done follow text above and send re" & _
    "quest now !"
        Me.CheckConfirm.UseVisualStyleBackColor = True
        Me.CheckConfirm.Visible = False
        '
        'txtnotes
        '
        Me.txtnotes.Location = New System.Drawing.Point(107, 61)
        Me.txtnotes.Multiline = True
        Me.txtnotes.Name = "txtnotes"
        Me.txtnotes.Size = New System.Drawing.Size(625, 33)
        Me.txtnotes.TabIndex = 687
        Me.txtnotes.Visible = False
        '
        'lblnotes
        '
        Me.lblnotes.AutoSize = True
        Me.lblnotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnotes.Location = New System.Drawing.Point(7, 68)
        Me.lblnotes.Name = "lblnotes"
        Me.lblnotes.Size = New System.Drawing.Size(85, 15)
        Me.lblnotes.TabIndex = 686
        Me.lblnotes.Text = "Other notes:"
        Me.lblnotes.Visible = False
        '
        'PageMarket_V
        '
        Me.PageMarket_V.BackColor = System.Drawing.Color.White
        Me.PageMarket_V.Controls.Add(Me.PictureBox2)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Pincode)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_CarPro)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_ADV)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Xucruakim)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Carmeter)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Tranh)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_AutoScope)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_ODTool)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_PIAGIOO)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Motoscan)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_VE)
        Me.PageMarket_V.Controls.Add(Me.PictureBox5)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_KeyProgrammer)
        Me.PageMarket_V.Controls.Add(Me.PictureBox_Human)
        Me.PageMarket_V.Location = New System.Drawing.Point(4, 4)
        Me.PageMarket_V.Name = "PageMarket_V"
        Me.PageMarket_V.Padding = New System.Windows.Forms.Padding(3)
        Me.PageMarket_V.Size = New System.Drawing.Size(737, 565)
        Me.PageMarket_V.TabIndex = 1
        Me.PageMarket_V.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.ORDERFORM.My.Resources.Resources.Text
        Me.PictureBox2.Location = New System.Drawing.Point(99, 410)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(587, 23)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 28
        Me.PictureBox2.TabStop = False
        '
        'PictureBox_Pincode
        '
        Me.PictureBox_Pincode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Pincode.Image = Global.ORDERFORM.My.Resources.Resources.MOTODATA
        Me.PictureBox_Pincode.InitialImage = Global.ORDERFORM.My.Resources.Resources.PINCODE_big
        Me.PictureBox_Pincode.Location = New System.Drawing.Point(195, 6)
        Me.PictureBox_Pincode.Name = "PictureBox_Pincode"
        Me.PictureBox_Pincode.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_Pincode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Pincode.TabIndex = 26
        Me.PictureBox_Pincode.TabStop = False
        '
        'PictureBox_CarPro
        '
        Me.PictureBox_CarPro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_CarPro.Image = Global.ORDERFORM.My.Resources.Resources.DIGITOOLBASIC
        Me.PictureBox_CarPro.Location = New System.Drawing.Point(373, 431)
        Me.PictureBox_CarPro.Name = "PictureBox_CarPro"
        Me.PictureBox_CarPro.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_CarPro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_CarPro.TabIndex = 25
        Me.PictureBox_CarPro.TabStop = False
        '
        'PictureBox_ADV
        '
        Me.PictureBox_ADV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_ADV.Image = Global.ORDERFORM.My.Resources.Resources.P_Tester
        Me.PictureBox_ADV.Location = New System.Drawing.Point(551, 431)
        Me.PictureBox_ADV.Name = "PictureBox_ADV"
        Me.PictureBox_ADV.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_ADV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_ADV.TabIndex = 24
        Me.PictureBox_ADV.TabStop = False
        '
        'PictureBox_Xucruakim
        '
        Me.PictureBox_Xucruakim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Xucruakim.Image = Global.ORDERFORM.My.Resources.Resources.XUCRUAKIMPHUN_small
        Me.PictureBox_Xucruakim.Location = New System.Drawing.Point(195, 431)
        Me.PictureBox_Xucruakim.Name = "PictureBox_Xucruakim"
        Me.PictureBox_Xucruakim.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_Xucruakim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Xucruakim.TabIndex = 23
        Me.PictureBox_Xucruakim.TabStop = False
        '
        'PictureBox_Carmeter
        '
        Me.PictureBox_Carmeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Carmeter.Image = Global.ORDERFORM.My.Resources.Resources.CARMETER
        Me.PictureBox_Carmeter.Location = New System.Drawing.Point(551, 146)
        Me.PictureBox_Carmeter.Name = "PictureBox_Carmeter"
        Me.PictureBox_Carmeter.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_Carmeter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Carmeter.TabIndex = 22
        Me.PictureBox_Carmeter.TabStop = False
        '
        'PictureBox_Tranh
        '
        Me.PictureBox_Tranh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Tranh.Image = Global.ORDERFORM.My.Resources.Resources.TRANH1
        Me.PictureBox_Tranh.Location = New System.Drawing.Point(551, 6)
        Me.PictureBox_Tranh.Name = "PictureBox_Tranh"
        Me.PictureBox_Tranh.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_Tranh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Tranh.TabIndex = 21
        Me.PictureBox_Tranh.TabStop = False
        '
        'PictureBox_AutoScope
        '
        Me.PictureBox_AutoScope.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_AutoScope.Image = Global.ORDERFORM.My.Resources.Resources.Autoscope_small
        Me.PictureBox_AutoScope.InitialImage = Global.ORDERFORM.My.Resources.Resources.PIAGIOO_big2
        Me.PictureBox_AutoScope.Location = New System.Drawing.Point(551, 286)
        Me.PictureBox_AutoScope.Name = "PictureBox_AutoScope"
        Me.PictureBox_AutoScope.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_AutoScope.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_AutoScope.TabIndex = 18
        Me.PictureBox_AutoScope.TabStop = False
        '
        'PictureBox_ODTool
        '
        Me.PictureBox_ODTool.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_ODTool.Image = Global.ORDERFORM.My.Resources.Resources.MiniInj_small
        Me.PictureBox_ODTool.Location = New System.Drawing.Point(15, 431)
        Me.PictureBox_ODTool.Name = "PictureBox_ODTool"
        Me.PictureBox_ODTool.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_ODTool.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_ODTool.TabIndex = 17
        Me.PictureBox_ODTool.TabStop = False
        '
        'PictureBox_PIAGIOO
        '
        Me.PictureBox_PIAGIOO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_PIAGIOO.Image = Global.ORDERFORM.My.Resources.Resources.FiOP_smallV2
        Me.PictureBox_PIAGIOO.Location = New System.Drawing.Point(15, 286)
        Me.PictureBox_PIAGIOO.Name = "PictureBox_PIAGIOO"
        Me.PictureBox_PIAGIOO.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_PIAGIOO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_PIAGIOO.TabIndex = 16
        Me.PictureBox_PIAGIOO.TabStop = False
        '
        'PictureBox_Motoscan
        '
        Me.PictureBox_Motoscan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Motoscan.Image = Global.ORDERFORM.My.Resources.Resources.Motoscan
        Me.PictureBox_Motoscan.Location = New System.Drawing.Point(15, 6)
        Me.PictureBox_Motoscan.Name = "PictureBox_Motoscan"
        Me.PictureBox_Motoscan.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_Motoscan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Motoscan.TabIndex = 14
        Me.PictureBox_Motoscan.TabStop = False
        '
        'PictureBox_VE
        '
        Me.PictureBox_VE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_VE.Image = Global.ORDERFORM.My.Resources.Resources.MOTOBOX
        Me.PictureBox_VE.InitialImage = Global.ORDERFORM.My.Resources.Resources.VETrainner_big
        Me.PictureBox_VE.Location = New System.Drawing.Point(15, 146)
        Me.PictureBox_VE.Name = "PictureBox_VE"
        Me.PictureBox_VE.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_VE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_VE.TabIndex = 13
        Me.PictureBox_VE.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(1064, 413)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'PictureBox_KeyProgrammer
        '
        Me.PictureBox_KeyProgrammer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_KeyProgrammer.Image = Global.ORDERFORM.My.Resources.Resources.LOPHOC
        Me.PictureBox_KeyProgrammer.Location = New System.Drawing.Point(373, 6)
        Me.PictureBox_KeyProgrammer.Name = "PictureBox_KeyProgrammer"
        Me.PictureBox_KeyProgrammer.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox_KeyProgrammer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_KeyProgrammer.TabIndex = 1
        Me.PictureBox_KeyProgrammer.TabStop = False
        '
        'PictureBox_Human
        '
        Me.PictureBox_Human.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Human.Image = Global.ORDERFORM.My.Resources.Resources.Human
        Me.PictureBox_Human.InitialImage = Global.ORDERFORM.My.Resources.Resources.Human
        Me.PictureBox_Human.Location = New System.Drawing.Point(216, 141)
        Me.PictureBox_Human.Name = "PictureBox_Human"
        Me.PictureBox_Human.Size = New System.Drawing.Size(310, 270)
        Me.PictureBox_Human.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Human.TabIndex = 2
        Me.PictureBox_Human.TabStop = False
        '
        'PageMarket_E
        '
        Me.PageMarket_E.Controls.Add(Me.Label5)
        Me.PageMarket_E.Controls.Add(Me.PictureBox42)
        Me.PageMarket_E.Controls.Add(Me.PictureBox39)
        Me.PageMarket_E.Controls.Add(Me.PictureBox35)
        Me.PageMarket_E.Controls.Add(Me.PictureBox34)
        Me.PageMarket_E.Controls.Add(Me.PictureBox33)
        Me.PageMarket_E.Controls.Add(Me.PictureBox37)
        Me.PageMarket_E.Controls.Add(Me.PictureBox32)
        Me.PageMarket_E.Controls.Add(Me.PictureBox38)
        Me.PageMarket_E.Controls.Add(Me.PictureBox40)
        Me.PageMarket_E.Controls.Add(Me.PictureBox31)
        Me.PageMarket_E.Controls.Add(Me.PictureBox36)
        Me.PageMarket_E.Controls.Add(Me.PictureBox14)
        Me.PageMarket_E.Controls.Add(Me.PictureBox41)
        Me.PageMarket_E.Location = New System.Drawing.Point(4, 4)
        Me.PageMarket_E.Name = "PageMarket_E"
        Me.PageMarket_E.Size = New System.Drawing.Size(737, 565)
        Me.PageMarket_E.TabIndex = 2
        Me.PageMarket_E.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(288, 414)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 16)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "AUTO LIVE UPDATE"
        '
        'PictureBox42
        '
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox42.Image = Global.ORDERFORM.My.Resources.Resources.MD_SCANNER_small
        Me.PictureBox42.InitialImage = Global.ORDERFORM.My.Resources.Resources.PINCODE_big
        Me.PictureBox42.Location = New System.Drawing.Point(550, 288)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 40
        Me.PictureBox42.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox39.Image = Global.ORDERFORM.My.Resources.Resources.DIGITOOLBASIC
        Me.PictureBox39.Location = New System.Drawing.Point(372, 432)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 39
        Me.PictureBox39.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox35.Image = Global.ORDERFORM.My.Resources.Resources.EFI_SCAN_small
        Me.PictureBox35.InitialImage = Global.ORDERFORM.My.Resources.Resources.GITScan_small
        Me.PictureBox35.Location = New System.Drawing.Point(15, 148)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 38
        Me.PictureBox35.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox34.Image = Global.ORDERFORM.My.Resources.Resources.steering_small
        Me.PictureBox34.Location = New System.Drawing.Point(194, 432)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 37
        Me.PictureBox34.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = Global.ORDERFORM.My.Resources.Resources.GITSCAN2
        Me.PictureBox33.Location = New System.Drawing.Point(551, 6)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 36
        Me.PictureBox33.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox37.Image = Global.ORDERFORM.My.Resources.Resources.DTDCODE_small
        Me.PictureBox37.Location = New System.Drawing.Point(15, 288)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 35
        Me.PictureBox37.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Image = Global.ORDERFORM.My.Resources.Resources.KeyProgrammer
        Me.PictureBox32.InitialImage = Global.ORDERFORM.My.Resources.Resources.PIAGIOO_big2
        Me.PictureBox32.Location = New System.Drawing.Point(550, 431)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 34
        Me.PictureBox32.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox38.Image = Global.ORDERFORM.My.Resources.Resources.MOTOSCAN2_small
        Me.PictureBox38.Location = New System.Drawing.Point(194, 6)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 33
        Me.PictureBox38.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox40.Image = Global.ORDERFORM.My.Resources.Resources.GITScan_big
        Me.PictureBox40.Location = New System.Drawing.Point(550, 148)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 32
        Me.PictureBox40.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox31.Image = Global.ORDERFORM.My.Resources.Resources.Motoscan_smallE
        Me.PictureBox31.Location = New System.Drawing.Point(15, 6)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 31
        Me.PictureBox31.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox36.Image = Global.ORDERFORM.My.Resources.Resources.GSCANPRO_small
        Me.PictureBox36.InitialImage = Global.ORDERFORM.My.Resources.Resources.EFI_SCAN_small
        Me.PictureBox36.Location = New System.Drawing.Point(372, 6)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 30
        Me.PictureBox36.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = Global.ORDERFORM.My.Resources.Resources.Human
        Me.PictureBox14.InitialImage = Global.ORDERFORM.My.Resources.Resources.Human
        Me.PictureBox14.Location = New System.Drawing.Point(213, 141)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(310, 270)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 29
        Me.PictureBox14.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox41.Image = Global.ORDERFORM.My.Resources.Resources.LOPHOC
        Me.PictureBox41.Location = New System.Drawing.Point(15, 432)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(172, 118)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 28
        Me.PictureBox41.TabStop = False
        '
        'ButtonPaypal
        '
        Me.ButtonPaypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPaypal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPaypal.ForeColor = System.Drawing.Color.Black
        Me.ButtonPaypal.ImageKey = "(none)"
        Me.ButtonPaypal.Location = New System.Drawing.Point(274, 638)
        Me.ButtonPaypal.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonPaypal.Name = "ButtonPaypal"
        Me.ButtonPaypal.Size = New System.Drawing.Size(247, 43)
        Me.ButtonPaypal.TabIndex = 676
        Me.ButtonPaypal.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        Me.ButtonClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClear.Location = New System.Drawing.Point(766, 638)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(248, 43)
        Me.ButtonClear.TabIndex = 676
        Me.ButtonClear.Text = "Clear All"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(-2, 681)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1018, 15)
        Me.Label4.TabIndex = 677
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'LabelContact
        '
        Me.LabelContact.AutoSize = True
        Me.LabelContact.BackColor = System.Drawing.Color.Transparent
        Me.LabelContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelContact.ForeColor = System.Drawing.Color.Black
        Me.LabelContact.Location = New System.Drawing.Point(270, 63)
        Me.LabelContact.Name = "LabelContact"
        Me.LabelContact.Size = New System.Drawing.Size(313, 15)
        Me.LabelContact.TabIndex = 12
        Me.LabelContact.Text = "Vui lòng điền đầy đủ thông tin theo hướng dẫn màu vàng"
        '
        'ButtonEmail
        '
        Me.ButtonEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonEmail.ImageKey = "Custom-Icon-Design-Pretty-Office-9-Email-send.ico"
        Me.ButtonEmail.ImageList = Me.ImageList1
        Me.ButtonEmail.Location = New System.Drawing.Point(0, 638)
        Me.ButtonEmail.Name = "ButtonEmail"
        Me.ButtonEmail.Size = New System.Drawing.Size(275, 43)
        Me.ButtonEmail.TabIndex = 20
        Me.ButtonEmail.Text = "Email to SELVITEC"
        Me.ButtonEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonEmail.UseVisualStyleBackColor = True
        '
        'ButtonWU
        '
        Me.ButtonWU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonWU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWU.ImageKey = "wu-round-512x512-super-large.ico"
        Me.ButtonWU.ImageList = Me.ImageList1
        Me.ButtonWU.Location = New System.Drawing.Point(520, 638)
        Me.ButtonWU.Name = "ButtonWU"
        Me.ButtonWU.Size = New System.Drawing.Size(247, 43)
        Me.ButtonWU.TabIndex = 676
        Me.ButtonWU.Text = "Western Union"
        Me.ButtonWU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonWU.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonWU.UseVisualStyleBackColor = True
        '
        'FrmOrder1002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1014, 696)
        Me.Controls.Add(Me.ButtonPaypal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonEmail)
        Me.Controls.Add(Me.ButtonWU)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LabelContact)
        Me.Controls.Add(Me.TabControl2)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmOrder1002"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order1002"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.PageCustomer.ResumeLayout(False)
        Me.PageCustomer.PerformLayout()
        Me.PageItems.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.PageOder.ResumeLayout(False)
        Me.GroupBoxProduct.ResumeLayout(False)
        Me.GroupBoxFunction.ResumeLayout(False)
        Me.GroupItem.ResumeLayout(False)
        Me.GroupItem.PerformLayout()
        Me.GroupPayment.ResumeLayout(False)
        Me.GroupPayment.PerformLayout()
        Me.GroupShip.ResumeLayout(False)
        Me.GroupShip.PerformLayout()
        Me.GroupBoxNote.ResumeLayout(False)
        Me.GroupBoxNote.PerformLayout()
        Me.PageMarket_V.ResumeLayout(False)
        Me.PageMarket_V.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Pincode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CarPro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_ADV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Xucruakim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Carmeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Tranh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_AutoScope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_ODTool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PIAGIOO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Motoscan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_VE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_KeyProgrammer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Human, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageMarket_E.ResumeLayout(False)
        Me.PageMarket_E.PerformLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
