' Partial form class that switches the order form's captions between Vietnamese and English and
' runs its startup sequence. Each language handler rewrites the captions, sets the currency radio
' buttons and then calls CLEAR_ALL. The Load handler fixes the decimal separator and runs the
' loaders while a separate wait window shows progress. It then disables the send and payment
' buttons and lays out the category buttons for the chosen language before hiding the wait window.
Partial Public Class FrmOrder1002

    ''' <summary>
    ''' CheckedChanged is raised when the option is unchecked as well as when it is checked. The
    ''' handler never reads Checked, so it rewrites every caption either way.
    ''' </summary>
    Private Sub opt_vietnam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt_vietnam.CheckedChanged
        Me.Text = "DON DAT HANG & DANG KY SU DUNG (Ho tro kinh doanh: 1900 0123)"
        Lblbanner.Text = "ĐƠN ĐẶT HÀNG VÀ ĐĂNG KÝ SỬ DỤNG"
        lblupdate.Text = "Cập nhật: " & cur_date
        lblname.Text = "Họ và Tên *"
        lblcompany.Text = "Công ty"
        lblphone.Text = "Điện thoại *"
        lblemail.Text = "Thư điện tử *"
        lbladdress.Text = "Địa chỉ nhận hàng"
        lblcountry.Text = "Chuyển hàng đến: "
        lblwin.Text = "Thông tin hệ thống"
        GroupItem.Text = "YÊU CẦU SẢN PHẨM"
        lblProduct.Text = "STT                          Mã sản phẩm *                             Giá (USD)      SL *   Tổng (USD)"
        CheckViaemail.Text = "Chỉ tải phần mềm qua mạng Internet"
        lblsubtotal.Text = "Tổng số (USD):"
        lblweigh.Text = "Cân nặng (Gram):"
        lblship.Text = "Phí vận chuyển (USD):"
        lblbank.Text = "Phí ngân hàng (USD):"
        lbltotal.Text = "Tổng cộng (USD):"
        Checkfreehand.Text = "Click thay đổi đơn giá sản phẩm khi có khuyến mại"
        ButtonAllProducts.Text = "Tất cả sản phẩm"
        ButtonAuto.Text = "Thiết bị Ô tô"
        ButtonMoto.Text = "Thiết bị Mô tô, Xe máy"
        ButtonTraining.Text = "Thiết bị đào tạo nghề"
        ButtonChecking.Text = "Dụng cụ đo và kiểm tra"
        ButtonDocuments.Text = "Tài liệu tra cứu"
        ButtonTraining1.Text = "Lớp học điện tử ô tô, xe máy"

        PageCustomer.Text = "Thông tin khách hàng"
        PageItems.Text = "Chọn sản phẩm"
        ButtonEmail.Text = "Gửi đơn hàng tới SelviTec"
        ButtonClear.Text = "Xóa tất cả"
        GroupPayment.Text = "YÊU CẦU DỊCH VỤ THANH TOÁN"
        OptPaypal.Text = "Paypal (Phí 5%)"
        OptBank.Text = "Chuyển khoản"
        OptWU.Text = "Western Union"
        OptCash.Text = "Tiền mặt"
        GroupShip.Text = "YÊU CẦU DỊCH VỤ VẬN CHUYỂN"
        ' The hotline caption comes from a shared member of CheckVersion rather than a literal,
        ' unlike the other captions.
        LabelContact.Text = CheckVersion.Server_hotline_V
        lblnotes.Text = "Ghi chú khác:"
        lblform.Text = "--------> Nếu sản phẩm bạn mua là phần mềm, bạn cần phải làm đơn này trên máy tính sẽ cài đặt "
        CheckConfirm.Text = "Đánh dấu để xác nhận: Bạn đã chấp nhận thông tin trên và yêu cầu đặt hàng bây giờ"
        Lbl_VAT.Text = "--------> Báo giá chưa bao gồm thuế giá trị gia tăng (VAT) thu theo chính sách nước sở tại"
        ' In Vietnamese both currency options are shown and VND is preselected. The English
        ' handler hides them and forces USD.
        OptVND.Visible = True
        OptUSD.Visible = True
        OptUSD.Checked = False
        OptVND.Checked = True
        GroupBoxFunction.Text = "Bạn đang cần chức năng và ứng dụng gì?"
        GroupBoxProduct.Text = "Sản phẩm phù hợp yêu cầu của bạn"

        ' CLEAR_ALL runs last, after the currency buttons have been set, on every language switch.
        Call CLEAR_ALL()
    End Sub

    ''' <summary>
    ''' Mirrors the Vietnamese handler caption for caption, except that the currency choice is
    ''' hidden and fixed to USD.
    ''' </summary>
    Private Sub opt_english_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt_english.CheckedChanged
        Me.Text = "THE ORDER AND REGISTRATION (Contact Information: +84 19000123)"
        Lblbanner.Text = "   REGISTRATION AND ORDER FORM"
        lblupdate.Text = "Update: " & cur_date
        lblname.Text = "Full name *"
        lblcompany.Text = "Company (Workshop)"
        lblphone.Text = "Phone number *"
        lblemail.Text = "Email *"
        lbladdress.Text = "Address for the shipping"
        lblcountry.Text = "Ship to country:"
        lblwin.Text = "Your Computer Information"
        GroupItem.Text = "REQUEST ITEMS"
        lblProduct.Text = "Part#                         Products *                                  Rate (USD)    Qty. *   Amt. (USD)"
        CheckViaemail.Text = "Choice download file via Internet only ?"
        lblsubtotal.Text = "Sub total (USD):"
        lblweigh.Text = "Weigh (Gram):"
        lblship.Text = "Shipping fee (USD):"
        lblbank.Text = "Bank trans. fee (USD):"
        lbltotal.Text = "Total of payment (USD):"
        Checkfreehand.Text = "Click here for modify of price if it have discount program !"

        PageCustomer.Text = "Customer Infomation"
        PageItems.Text = "Select Products"
        ButtonAllProducts.Text = "All Products"
        ButtonAuto.Text = "Cars/Trucks"
        ButtonMoto.Text = "Motorcycles/Scooters"
        ButtonTraining.Text = "Vocational Trainers"
        ButtonChecking.Text = "Scopes And Testers"
        ButtonDocuments.Text = "Technical Data"
        ButtonTraining1.Text = "Training"
        ButtonEmail.Text = "Email to SelviTec"
        ButtonClear.Text = "Clear All"
        GroupPayment.Text = "REQUEST PAYMENT"
        OptPaypal.Text = "Paypal  (Fee 5%)"
        OptBank.Text = "T/T in Advance"
        OptWU.Text = "Western Union"
        OptCash.Text = "Cash"
        GroupShip.Text = "REQUEST SHIPPING"
        LabelContact.Text = CheckVersion.Server_hotline_E
        lblnotes.Text = "Other notes:"
        lblform.Text = "--------> If product is software, you must make this Form on computer, which will use to install software "
        CheckConfirm.Text = "Please take note here to confirm that you have done follow text above and send request now !"
        Lbl_VAT.Text = "--------> Quotation does not include value added tax (VAT) collected according to your local policy"
        OptVND.Visible = False
        OptUSD.Visible = False
        OptUSD.Checked = True
        OptVND.Checked = False
        GroupBoxFunction.Text = "Functions and Application range of products"
        GroupBoxProduct.Text = "Productions are suitable for your request"

        Call CLEAR_ALL()
    End Sub

    'start load function
    Private Sub Order1002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Amounts, weights and fees go into the boxes as text and are read back with Val, which
        ' takes only "." as the decimal point, so this form writes its numbers with "." too.
        Dim culture As Globalization.CultureInfo = CType(Threading.Thread.CurrentThread.CurrentCulture.Clone(), Globalization.CultureInfo)
        culture.NumberFormat.NumberDecimalSeparator = "."
        Threading.Thread.CurrentThread.CurrentCulture = culture
        ' Shared step counter, reset to its starting value before any loader runs.
        REQUET_STEP = 0 'begin
        Timer1.Enabled = True
        ' Application.DoEvents after each stage lets the wait window's timer tick and repaint,
        ' because Load otherwise blocks the UI thread.
        FrmWait.Timerwait.Enabled = True
        Application.DoEvents()
        ' All four loaders share one Try, so an exception in any of them silently skips the ones
        ' after it. The catch leaves no trace.
        Try
            Call load_infomation()
            Call doActiveForm()
            Call COMBO_CONTRIES()
            Call SHOW_ALL()
        Catch ex As Exception
        End Try
        FrmWait.Timerwait.Enabled = True
        Application.DoEvents()
        ' Get_PC has its own Try, so it still runs when the first block failed.
        Try
            Call Get_PC()
        Catch ex As Exception
        End Try
        FrmWait.Timerwait.Enabled = True
        Application.DoEvents()

        ' The send, payment and clear buttons start disabled whatever the loaders did.
        ButtonEmail.Enabled = False
        ButtonWU.Enabled = False
        ButtonPaypal.Enabled = False
        ButtonEmail.Enabled = False
        ButtonClear.Enabled = False
        ButtonPaypal.Image = My.Resources.paypal__
        ' Steps the wait bar through 40, 42 … 100, which is 31 values. At 250 ms each plus the 2 s
        ' pause after the loop, Load blocks for about 9.75 s.
        For i = 40 To 100 Step 2
            Threading.Thread.Sleep(250)
            FrmWait.ProgressBar.Value = i
        Next i
        Threading.Thread.Sleep(2000)
        ' The Vietnamese layout stacks seven category buttons 76 px apart (8 to 464). The English
        ' layout stacks six buttons 91 px apart (8 to 463) and hides ButtonTraining1. Neither
        ' language handler repeats this layout.
        If opt_vietnam.Checked = True Then
            ButtonAllProducts.Top = 8
            ButtonAuto.Top = 84
            ButtonMoto.Top = 160
            ButtonTraining.Top = 236
            ButtonChecking.Top = 312
            ButtonDocuments.Top = 388
            ButtonTraining1.Visible = True
            ButtonTraining1.Top = 464
        Else
            ButtonAllProducts.Top = 8
            ButtonAuto.Top = 99
            ButtonMoto.Top = 190
            ButtonTraining.Top = 281
            ButtonChecking.Top = 372
            ButtonDocuments.Top = 463
            ButtonTraining1.Visible = False
        End If

        ' The wait window is hidden only here, after the layout is applied, so it stays up through
        ' the whole load.
        FrmWait.Hide()
    End Sub
    ''' <summary>
    ''' Opens the second page of TabControl1 and a language-specific page of TabControl2: index 2
    ''' for English, index 1 for Vietnamese. Select Case True takes the first matching case. If
    ''' neither language option is checked, TabControl2 keeps its current page. It then enables
    ''' every category button.
    ''' </summary>
    Private Sub doActiveForm()
        TabControl1.SelectTab(1)
        Select Case True
            Case opt_english.Checked = True
                TabControl2.SelectTab(2)
            Case opt_vietnam.Checked = True
                TabControl2.SelectTab(1)
        End Select
        ButtonAllProducts.Enabled = True
        ButtonAuto.Enabled = True
        ButtonMoto.Enabled = True
        ButtonChecking.Enabled = True
        ButtonDocuments.Enabled = True
        ButtonTraining.Enabled = True
        ButtonTraining1.Enabled = True
    End Sub
End Class
