' Fills the item list for each catalogue category and drives the step-by-step flow of the order
' form. Each LOAD_*_ITEMS method clears ListItems, refills it with fixed text entries (mostly
' chosen by opt_english or opt_vietnam), and then empties ListFunction. The handlers for the
' quantity boxes, payment option, carrier options and notes box set REQUET_STEP to 4, 5, 6 and 7,
' and recolour the form so the next control to use is LightBlue. Guards on OptDpex.Enabled and
' ButtonEmail.Enabled limit when that recolouring and locking happen. Sending by email can move
' the step to 99, and choosing USD recomputes the total from TxtSubtotal, TxtShip and TxtBank.
#Region "IMPORTS NAMESPACE"
Imports System.Drawing.Graphics
Imports System.Management
Imports System
#End Region
Partial Public Class FrmOrder1002

    ''' <summary>
    ''' Rebuilds ListItems for this category: a fixed block that is always added, followed by at
    ''' most one language block.
    ''' </summary>
    Private Sub LOAD_MOTO_ITEMS()

        ' Clearing first makes every call replace the list rather than append to it, so switching
        ' category or language never stacks two lists.
        With ListItems.Items
            .Clear()
            .Add(" EC1001 - DIDITOOL - ADV ")
            .Add(" EC1003 - DIGITOOL - BASIC ")
            .Add(" EC1004 - DIGITOOL - PRO ")
            .Add(" MT0004 - MOTORSCAN PRO ")
            ' Server_MOTOSCAN6 is concatenated into the display text, so the shown entry is the
            ' code and name followed by that value, not the code and name alone.
            .Add(" MT006H - MOTOSCAN 6H " + Server_MOTOSCAN6)
            .Add(" MT006Y - MOTOSCAN 6Y " + Server_MOTOSCAN6)
            .Add(" MT006S - MOTOSCAN 6S " + Server_MOTOSCAN6)
            .Add(" MT006M - MOTOSCAN 6M " + Server_MOTOSCAN6)
            .Add(" MT006HY - MOTOSCAN 6HY " + Server_MOTOSCAN6)
            .Add(" MT006HS - MOTOSCAN 6HS " + Server_MOTOSCAN6)
            .Add(" MT006F - MOTOSCAN 6 " + Server_MOTOSCAN6)
            .Add(" MT0006 - MOTOBOX " + Server_MOTOBOX)
            .Add(" MT1001 - PIAGGIO IMMO TOOL - DIY ")
            .Add(" MT1002 - PIAGGIO IMMO TOOL - BASIC ")
            .Add(" MT1003 - PIAGGIO IMMO TOOL - ADV ")
            .Add(" MS001 - AUTO SCOPE ")
            .Add(" MS002 - IGNITION TIMING LIGHT ")
            .Add(" MS003 - CAR METER ")
            .Add(" MS004 - P TESTER ")
            .Add(" MS005 - AUTO SIMULATOR ")
            .Add(" MS006 - A/F TESTER ")
            .Add(" MS007 - AUTOSCOPE - PRO")
            .Add(" MS008 - AUTOSCOPE - VISO ")
            .Add(" MS009 - AUTO SIMULATOR - PRO ")
            .Add(" SW1001 - VEHICLE TECHNICAL DOCUMENT")
            .Add(" WP1002 - WALL PIC ")
            ' ElseIf adds at most one block; with neither option checked the list ends at WP1002.
            ' The Vietnamese block has one entry (CM1004) that the English block lacks, and places
            ' MT1004 before the MT008 entries rather than after them.
            If opt_vietnam.Checked = True Then
                .Add(" CM1001 - INJECTOR CLEANER - Thiết bị làm sạch và kiểm tra kim phun nhiên liệu")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Thiết bị làm sạch kim phun nhiên liệu")
                .Add(" CM1003 - ECO-WORKSHOP - Thiết bị giảm ô nhiễm môi trường cho xưởng sửa chữa ô tô, xe máy")
                .Add(" CM1004 - Dung dịch làm sạch kim phun điện tử")
                .Add(" MT007A - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIO + "(Gói 2 bộ)")
                .Add(" MT007B - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIO + "(Gói 5 bộ)")
                .Add(" MT007C - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIO + "(Gói 15 bộ)")
                .Add(" MT007D - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIO + "(Gói 30 bộ)")
                .Add(" MT007E - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIOS + "(Gói 2 bộ)")
                .Add(" MT007F - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIOS + "(Gói 5 bộ)")
                .Add(" MT007G - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIOS + "(Gói 15 bộ)")
                .Add(" MT007H - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " + Server_FIOS + "(Gói 30 bộ)")
                .Add(" MT1004 - D5 - THIẾT BỊ ĐỌC, GHI THÔNG TIN CHIP CHÌA KHÓA PIAGGIO")
                .Add(" MT008A - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 1 bộ)")
                .Add(" MT008B - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 5 bộ)")
                .Add(" MT008C - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 10 bộ)")
                .Add(" MT008D - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 20 bộ)")
                .Add(" MT002A - MOTODATA PC (Cho hệ điều hành Windows) " + Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (Cho hệ điều hành Android) " + Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (Cho hệ điều hành iOS) " + Server_MOTODATA_IOS)
                .Add(" MT002D - GIA HẠN 1 NĂM MOTODATA")
            ElseIf opt_english.Checked = True Then
                .Add(" CM1001 - INJECTOR CLEANER - Equipment for cleaning and checking injector ")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Equipment for cleaning injector ")
                .Add(" CM1003 - ECO-WORKSHOP - Noise Reduction And Catalytic Converter Device ")
                .Add(" MT007A - FIO 2 - Accesory Optimize PGM-FI System " + Server_FIO + "(2 sets)")
                .Add(" MT007B - FIO 2 - Accesory Optimize PGM-FI System " + Server_FIO + "(5 sets)")
                .Add(" MT007C - FIO 2 - Accesory Optimize PGM-FI System " + Server_FIO + "(15 sets)")
                .Add(" MT007D - FIO 2 - Accesory Optimize PGM-FI System " + Server_FIO + "(30 sets)")
                .Add(" MT007E - FIO 2S - Accesory Optimize PGM-FI System " + Server_FIOS + "(2 sets)")
                .Add(" MT007F - FIO 2S - Accesory Optimize PGM-FI System " + Server_FIOS + "(5 sets)")
                .Add(" MT007G - FIO 2S - Accesory Optimize PGM-FI System " + Server_FIOS + "(15 sets)")
                .Add(" MT007H - FIO 2S - Accesory Optimize PGM-FI System " + Server_FIOS + "(30 sets)")
                .Add(" MT008A - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (1 set)")
                .Add(" MT008B - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (5 sets)")
                .Add(" MT008C - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (10 sets)")
                .Add(" MT008D - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (20 sets)")
                .Add(" MT1004 - D5 - EQUIPMENT READ, WRITE PIAGGIO TRANSPONDER")
                .Add(" MT002A - MOTODATA PC (For Windows OS) " + Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (For Android OS) " + Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (For iOS) 4.2EV " + Server_MOTODATA_IOS)
                .Add(" MT002D - MOTODATA RENEWAL FEE (For 01 year)")
            End If
        End With
        ' ListFunction is emptied so nothing from an earlier selection remains beside the rebuilt
        ' list.
        With ListFunction.Items
            .Clear()
        End With

    End Sub
    ''' <summary>
    ''' Unlike the other loaders, this list ignores the language options: the same ten entries are
    ''' added on every call.
    ''' </summary>
    Private Sub LOAD_CHECK_ITEMS()
        With ListItems.Items
            .Clear()
            .Add(" MS001 - AUTO SCOPE ")
            .Add(" MS002 - IGNITION TIMING LIGHT ")
            .Add(" MS003 - CAR METER ")
            .Add(" MS004 - P TESTER ")
            .Add(" MS005 - AUTO SIMULATOR ")
            .Add(" MS006 - A/F TESTER ")
            .Add(" MS007 - AUTOSCOPE - PRO")
            .Add(" MS008 - AUTOSCOPE - VISO ")
            .Add(" MS009 - AUTO SIMULATOR - PRO ")
            .Add(" MS010 - DỤNG CỤ ĐO DẦU HỒI ĐỘNG CƠ DIESEL ")
        End With
        With ListFunction.Items
            .Clear()
        End With

    End Sub

    ''' <summary>
    ''' Rebuilds ListItems with the documents entries in the chosen language, each language set
    ''' ending with the same four MT002 entries.
    ''' </summary>
    Private Sub LOAD_DOCUMENTS_ITEMS()

        With ListItems.Items
            .Clear()
            ' This is a separate If rather than ElseIf, so the English and Vietnamese checks are
            ' independent. With both options checked both sets would be appended; with neither,
            ' the list stays empty after Clear.
            If opt_english.Checked = True Then
                .Add(" DC001 - ALLDATA - Automotive repair data set ")
                .Add(" DC002 - AUTODATA - Automotive repair data set ")
                .Add(" DC003 - MITCHELL - Automotive repair data set ")
                .Add(" DC006 - TOYOTA - Automotive repair data set for TOYOTA vehicle ")
                .Add(" DC007 - GDS HYUNDAI - Automotive repair data set for HYUNDAI vehicle ")
                .Add(" DC008 - General data set (ALL DATA + MITCHELL + AUTODATA + GDS HYUNDAI + GDS KIA + TOYOTA + CHEVROLET - DAEWOO) ")
                .Add(" DC009 - GDS KIA - Automotive repair data set for KIA vehicle ")
                .Add(" DC010 - GDS - Automotive repair data set for HYUNDAI/KIA vehicle ")
                .Add(" DC011 - General data set (ALL DATA + MITCHELL + AUTODATA) ")
                .Add(" DC012 - HYUNDAI TRUCK/BUS - Automotive repair data set for Truck/Bus of HYUNDAI ")
                .Add(" DC013 - CHEVROLET - DAEWOO - Automotive repair data set for CHEVROLET -DAEWOO vehicle ")
                .Add(" MT002A - MOTODATA PC (For Windows OS) " + Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (For Android OS) " + Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (For iOS) " + Server_MOTODATA_IOS)
                .Add(" MT002D - MOTODATA RENEWAL FEE (For 01 year)")
            End If
            If opt_vietnam.Checked = True Then
                .Add(" DC001 - ALLDATA - Bộ dữ liệu sửa chữa ô tô ")
                .Add(" DC002 - AUTODATA - Bộ dữ liệu sửa chữa ô tô ")
                .Add(" DC003 - MITCHELL - Bộ dữ liệu sửa chữa ô tô ")
                .Add(" DC006 - TOYOTA - Bộ dữ liệu sửa chữa ô tô TOYOTA Việt Nam ")
                .Add(" DC007 - GDS HYUNDAI - Bộ dữ liệu sửa chữa ô tô HYUNDAI ")
                .Add(" DC008 - Gói dữ liệu tổng hợp (ALL DATA + MITCHELL + AUTODATA + GDS HYUNDAI + GDS KIA + TOYOTA + CHEVROLET - DAEWOO) ")
                .Add(" DC009 - GDS KIA - Bộ dữ liệu sửa chữa ô tô KIA ")
                .Add(" DC010 - GDS - Bộ dữ liệu sửa chữa ô tô HYUNDAI và KIA ")
                .Add(" DC011 - Gói dữ liệu tổng hợp (ALL DATA + MITCHELL + AUTODATA) ")
                .Add(" DC012 - HYUNDAI TRUCK/BUS - Bộ dữ liệu sửa chữa ô tô tải, khách HYUNDAI ")
                .Add(" DC013 - CHEVROLET - DAEWOO - Bộ dữ liệu sửa chữa ô tô CHEVROLET -DAEWOO Việt Nam ")
                .Add(" MT002A - MOTODATA PC (Cho hệ điều hành Windows) " + Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (Cho hệ điều hành Android) " + Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (Cho hệ điều hành iOS) " + Server_MOTODATA_IOS)
                .Add(" MT002D - GIA HẠN 1 NĂM MOTODATA")
            End If
        End With

        With ListFunction.Items
            .Clear()
        End With

    End Sub


    ''' <summary>
    ''' Rebuilds ListItems with the training entries for the chosen language and empties
    ''' ListFunction, in the same pattern as the documents loader.
    ''' </summary>
    Private Sub LOAD_TRAINNING_ITEMS()

        With ListItems.Items
            .Clear()
            If opt_english.Checked = True Then
                .Add(" ET2001 - ANTI-LOCK BRAKE SYSTEM ")
                .Add(" ET2002 - AIR BRAKE SYSTEM ")
                .Add(" ET2004 - CAR LIGHTING & SIGNALING SYSTEM ")
                .Add(" ET2005 - CAR IGNITION SYSTEM ")
                .Add(" ET2006 - BASIC SENSOR KIT FOR TRAINING ")
                .Add(" ET2008 - OBD-II MULTI-POINT INJECTION & IGNITION SYSTEM ")
                .Add(" ET2010 - VEHICLE ELECTRIC & ELECTRONIC TRAINER ")
                .Add(" ET2011 - AUTOMATIC TRANSMISION SYSTEM ")
                .Add(" ET2012 - SUPPLEMENTAL RESTRAINT SYSTEM ")
                .Add(" ET2013 - CAR ELECTRIC & SIGNALING SYSTEM ")
                .Add(" ET2014 - OBD-I MULTI-POINT INJECTION & IGNITION SYSTEM ")
                .Add(" ET2015 - OBD-I MULTI-POINT INJECTION & IGNITION ENGINE ")
                .Add(" ET2016 - OBD-II MULTI-POINT INJECTION & IGNITION ENGINE ")
                .Add(" ET2018 - OBD KIT FOR TRAINING ")
                .Add(" ET2020 - ELECTRONIC AIR SUSPENSION SYSTEM ")
                .Add(" ET2032 - WIPER & WASHER SYSTEM FOR TRAINING ")
                .Add(" ET2033 - INSTRUMENT PANEL SYSTEM FOR TRAINING ")
                .Add(" ET2034 - COMMONRAIL DIESEL - EQUIMENT FOR TRAINING ")
                .Add(" ET2035 - COMMONRAIL DIESEL - EQUIMENT FOR TRAINING ")
                .Add(" ET2036 - AUTOMOTIVE CAN BUS SYSTEM FOR TRAINING ")
                .Add(" ET2037 - ELECTRONIC STEERING SYSTEM FOR TRAINING ")
                .Add(" ET2040 - OBD-II SENSOR KIT FOR TRAINING ")
            End If
            ' The Vietnamese set has 23 entries, including ET2038; the English set has 22 and
            ' lacks it. Code that maps list positions to items therefore cannot assume both
            ' languages line up past ET2037.
            If opt_vietnam.Checked = True Then
                .Add(" ET2001 - HỆ THỐNG CHỐNG BÓ CỨNG PHANH ABS ")
                .Add(" ET2002 - THIẾT BỊ ĐÀO TẠO HỆ THỐNG PHANH THỦY LỰC TRÊN Ô TÔ ")
                .Add(" ET2004 - HỆ THỐNG CHIẾU SÁNG TÍN HIỆU ")
                .Add(" ET2005 - HỆ THỐNG ĐÁNH LỬA Ô TÔ (LOẠI 2 THẾ HỆ) ")
                .Add(" ET2006 - KIT THỰC HÀNH CẢM BIẾN CƠ BẢN Ô TÔ ")
                .Add(" ET2008 - HỆ THỐNG PHUN XĂNG ĐA ĐIỂM & ĐÁNH LỬA ĐIỆN TỬ OBD-II  ")
                .Add(" ET2010 - THIẾT BỊ ĐÀO TẠO ĐIỆN, ĐIỆN TỬ Ô TÔ ")
                .Add(" ET2011 - THIẾT BỊ DẠY HỌC HỆ THỐNG SỐ TỰ ĐỘNG Ô TÔ ")
                .Add(" ET2012 - THIẾT BỊ DẠY HỌC HỆ THỐNG TÚI KHÍ AN TOÀN Ô TÔ  ")
                .Add(" ET2013 - THIẾT BỊ ĐÀO TẠO HỆ THỐNG ĐIỆN & TÍN HIỆU Ô TÔ (CÓ ĐỘNG CƠ ĐIỆN DẪN ĐỘNG) ")
                .Add(" ET2014 - HỆ THỐNG PHUN XĂNG ĐA ĐIỂM & ĐÁNH LỬA ĐIỆN TỬ OBD-I ")
                .Add(" ET2015 - TỔNG THÀNH PHUN XĂNG ĐA ĐIỂM ĐÁNH LỬA ĐIỆN TỬ OBD-I ")
                .Add(" ET2016 - TỔNG THÀNH PHUN XĂNG ĐA ĐIỂM ĐÁNH LỬA ĐIỆN TỬ OBD-II ")
                .Add(" ET2018 - KIT ĐÀO TẠO CHẨN ĐOÁN LỖI OBD ĐA NĂNG ")
                .Add(" ET2020 - THIẾT BỊ ĐÀO TẠO HỆ THỐNG GIẢM XÓC KHÍ NÉN ĐIỆN TỬ Ô TÔ ")
                .Add(" ET2032 - THIẾT BỊ ĐÀO TẠO HỆ THỐNG GẠT MƯA, RỬA KÍNH Ô TÔ ")
                .Add(" ET2033 - THIẾT BỊ ĐÀO TẠO HỆ THỐNG ĐỒNG HỒ CHỈ THỊ Ô TÔ ")
                .Add(" ET2034 - TỔNG THÀNH PHUN DẦU ĐIỆN TỬ ĐA ĐIỂM COMALRAIL  ")
                .Add(" ET2035 - TỔNG THÀNH PHUN DẦU ĐIỆN TỬ ĐA ĐIỂM COMALRAIL  ")
                .Add(" ET2036 - HỆ THỐNG MẠNG CAN Ô TÔ ")
                .Add(" ET2037 - HỆ THỐNG TRỢ LỰC LÁI ĐIỆN TỬ ")
                .Add(" ET2038 - TỔNG THÀNH PHUN XĂNG ĐA ĐIỂM ĐÁNH LỬA ĐIỆN TỬ OBD-II VÀ ĐIỀU HÒA ")
                .Add(" ET2040 - KIT THỰC HÀNH CẢM BIẾN Ô TÔ OBD-II ")
            End If
        End With
        With ListFunction.Items
            .Clear()
        End With

    End Sub

    ''' <summary>
    ''' Resetting the form is left entirely to CLEAR_ALL.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        CLEAR_ALL()
    End Sub


    Private Sub ButtonEmail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEmail.Click
        ' The timer is paused for the whole send, so its Tick handler does not run against the
        ' form mid-send. The window is restored from minimized so the wait screen and message
        ' boxes appear over a visible form.
        Timer1.Enabled = False
        WindowState = FormWindowState.Normal
        ' EMAIL_SENT picks between sending and only reporting. Once it is True, further clicks
        ' just show msgemail and never call doMenuEmail again.
        If EMAIL_SENT = False Then
            ' A failed send ends here: the wait screen is hidden and the error shown, and execution
            ' goes on to the Show and timer restart below.
            Try
                doMenuEmail()
                ' FrmWait is hidden on the success path here and on the error path below, so the
                ' wait screen does not stay up after the attempt either way.
                FrmWait.Hide()
            Catch ex As Exception
                FrmWait.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "SELVITEC ORDER FORM")
            End Try
        ElseIf EMAIL_SENT = True Then
            MsgBox(msgemail, MsgBoxStyle.Information, "SELVITEC ORDER FORM")
        End If
        ' Show and the timer restart run on every path, including after a caught exception.
        Me.Show()
        ' EMAIL_SENT is read again just below, after the send attempt, so a value changed during
        ' doMenuEmail takes effect within this same click.
        Timer1.Enabled = True
        ' Step 99 is set only once the order has been sent.
        If EMAIL_SENT Then REQUET_STEP = 99

    End Sub

    Private Sub ButtonPaypal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPaypal.Click
        ' thongbao starts at 0. If neither language option is checked, no message box appears and
        ' 0 never equals MsgBoxResult.Ok (1), so the browser is not opened.
        Dim thongbao As Integer
        If opt_english.Checked = True Then
            thongbao = MsgBox("PRE-GUIDE FOR PAYMENT VIA PAYPAL OR CREDIT CARDS:" + vbNewLine + _
                            " - Enter name,  description and code of item ordered" + vbNewLine + _
                            " - Enter total of payment on Item price box (total is included of item price + shipping)" + vbNewLine + _
                            " - Click on update totals button below" + vbNewLine + _
                            " - Log in your PayPal account" + vbNewLine + _
                            " - Check all information and then click pay now button" + vbNewLine + _
                            " - Click on 'OK' button below for next", MsgBoxStyle.OkCancel, "SelviTec information for payment")
        ElseIf opt_vietnam.Checked = True Then
            thongbao = MsgBox("CHÚ Ý: VUI LÒNG ĐỌC HƯỚNG DẪN NÀY TRƯỚC KHI THỰC HIỆN THANH TOÁN QUA PAYPAL HOẶC THẺ TÍN DỤNG" + vbNewLine + _
                       " - Nhập tên, mô tả và mã của sản phẩm cần mua" + vbNewLine + _
                       " - Nhập tổng số của số tiền sẽ thanh toán vào mục: 'Item price' (Tổng số đã bao gồm giá sản phẩm và phí vận chuyển)" + vbNewLine + _
                       " - Click vào nút 'Update' phía dưới" + vbNewLine + _
                       " - Đăng nhập vào tài khoản Paypal của bạn hoặc nhập thông tin Credit Cards" + vbNewLine + _
                       " - Kiểm tra lại tất cả thông tin rồi click nút lệnh 'Pay Now' để hoàn tất việc thanh toán" + vbNewLine + _
                       " - Nếu bạn đã rõ ràng thì Click nút lệnh 'OK' phía dưới để tiếp tục", MsgBoxStyle.OkCancel, "Hướng dẫn thanh toán của SelviTec")
        End If
        ' Only OK opens the payment page. Cancel, or closing the box, returns MsgBoxResult.Cancel
        ' and leaves the user on the form.
        If thongbao = MsgBoxResult.Ok Then
            ' Process.Start with a web address hands it to the default browser. The query leaves
            ' item name, item number and amount blank for the user to fill in as the guide
            ' describes, with the currency fixed to USD.
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=sales@shop.example&item_name=&item_number=&amount=&currency_code=USD")
        End If
    End Sub

    ''' <summary>
    ''' Opens FrmWU as a modal dialog owned by this form.
    ''' </summary>
    Private Sub ButtonWU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonWU.Click
        ' ShowDialog blocks until FrmWU closes. A form shown this way is only hidden on close, not
        ' disposed, so the explicit Dispose that follows releases it.
        FrmWU.ShowDialog(Me)
        FrmWU.Dispose()
    End Sub


    ''' <summary>
    ''' Payment step: records step 5, opens the shipping stage, and enables the matching payment
    ''' button.
    ''' </summary>
    Private Sub OptPaypal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptPaypal.Click
        REQUET_STEP = 5
        ' group_ship_click may set OptDpex.Checked. Setting Checked in code does not raise Click,
        ' so OptDpex_Click does not run and REQUET_STEP stays 5 instead of jumping to 6.
        group_ship_click()
        ' When PayPal is the checked option, only ButtonPaypal is enabled and ButtonWU is
        ' disabled, so only one payment action is offered.
        If OptPaypal.Checked = True Then
            ButtonPaypal.Enabled = True
            ButtonWU.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Unlocks the shipping stage and resets everything after it, moving the highlight from payment
    ''' to shipping.
    ''' </summary>
    Private Sub group_ship_click()

        ' The whole body runs only while OptDpex reports Enabled False. Otherwise nothing changes,
        ' so repeated payment clicks do not reset the carrier or the confirmation.
        If OptDpex.Enabled = False Then
            ButtonAllProducts.BackColor = Drawing.Color.Transparent
            ButtonAuto.BackColor = Drawing.Color.Transparent
            ButtonMoto.BackColor = Drawing.Color.Transparent
            ButtonTraining.BackColor = Drawing.Color.Transparent
            ButtonChecking.BackColor = Drawing.Color.Transparent
            ButtonDocuments.BackColor = Drawing.Color.Transparent
            ListFunction.BackColor = Color.White
            ListItems.BackColor = Color.White
            GroupPayment.BackColor = Color.Transparent
            ' GroupShip turns LightBlue to mark shipping as the current step, while GroupPayment
            ' goes back to Transparent.
            GroupShip.BackColor = Color.LightBlue
            TxtQty1.BackColor = Drawing.Color.Bisque
            TxtQty2.BackColor = Drawing.Color.Bisque
            TxtQty3.BackColor = Drawing.Color.Bisque
            txtnotes.BackColor = Drawing.Color.White
            CheckConfirm.BackColor = Drawing.Color.LightBlue
            ButtonPaypal.BackColor = Drawing.Color.Transparent
            ButtonWU.BackColor = Drawing.Color.Transparent
            ButtonEmail.BackColor = Drawing.Color.Transparent
            ButtonClear.BackColor = Drawing.Color.Transparent
            GroupShip.Enabled = True
            txtnotes.Enabled = True
            lblnotes.Enabled = True
            CheckConfirm.Enabled = True
            ' The confirmation is cleared, so it has to be ticked again after a payment choice,
            ' and OptDpex becomes the preselected carrier.
            CheckConfirm.Checked = False
            OptDpex.Checked = True

        End If

    End Sub


    ''' <summary>
    ''' One handler serves all six carrier options, so any carrier click sets step 6 and applies the
    ''' same restyling.
    ''' </summary>
    Private Sub OptDpex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptDhl.Click, OptTnt.Click, OptFedex.Click, OptDpex.Click, OptEms.Click, OptAramex.Click

        REQUET_STEP = 6
        ' Restyling is skipped once ButtonEmail is enabled, although REQUET_STEP is still set to 6
        ' above regardless of this check.
        If ButtonEmail.Enabled = False Then
            ButtonAllProducts.BackColor = Drawing.Color.Transparent
            ButtonAuto.BackColor = Drawing.Color.Transparent
            ButtonMoto.BackColor = Drawing.Color.Transparent
            ButtonTraining.BackColor = Drawing.Color.Transparent
            ButtonChecking.BackColor = Drawing.Color.Transparent
            ButtonDocuments.BackColor = Drawing.Color.Transparent
            ListFunction.BackColor = Color.White
            ListItems.BackColor = Color.White
            GroupPayment.BackColor = Color.Transparent
            GroupShip.BackColor = Color.Transparent
            TxtQty1.BackColor = Drawing.Color.Bisque
            TxtQty2.BackColor = Drawing.Color.Bisque
            TxtQty3.BackColor = Drawing.Color.Bisque
            ' The notes box turns LightBlue as the next thing to fill in, with CheckConfirm also
            ' highlighted.
            txtnotes.BackColor = Drawing.Color.LightBlue
            CheckConfirm.BackColor = Drawing.Color.LightBlue
            ButtonPaypal.BackColor = Drawing.Color.Transparent
            ButtonWU.BackColor = Drawing.Color.Transparent
            ButtonEmail.BackColor = Drawing.Color.Transparent
            ButtonClear.BackColor = Drawing.Color.Transparent

            txtnotes.Enabled = True
            lblnotes.Enabled = True
            CheckConfirm.Enabled = True
            ' Choosing or changing a carrier always leaves the confirmation unticked while this
            ' branch runs.
            CheckConfirm.Checked = False

        End If


    End Sub

    ''' <summary>
    ''' Notes step: there is no guard, so every click sets step 7 whatever step was reached before,
    ''' including 99 after a send.
    ''' </summary>
    Private Sub txtnotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnotes.Click
        REQUET_STEP = 7
        ButtonAllProducts.BackColor = Drawing.Color.Transparent
        ButtonAuto.BackColor = Drawing.Color.Transparent
        ButtonMoto.BackColor = Drawing.Color.Transparent
        ButtonTraining.BackColor = Drawing.Color.Transparent
        ButtonChecking.BackColor = Drawing.Color.Transparent
        ButtonDocuments.BackColor = Drawing.Color.Transparent
        ListFunction.BackColor = Color.White
        ListItems.BackColor = Color.White
        GroupPayment.BackColor = Color.Transparent
        GroupShip.BackColor = Color.Transparent
        TxtQty1.BackColor = Drawing.Color.Bisque
        TxtQty2.BackColor = Drawing.Color.Bisque
        TxtQty3.BackColor = Drawing.Color.Bisque
        ' The notes box returns to White, leaving CheckConfirm as the only LightBlue control,
        ' pointing at confirmation as the next step.
        txtnotes.BackColor = Drawing.Color.White
        CheckConfirm.BackColor = Drawing.Color.LightBlue
        ButtonPaypal.BackColor = Drawing.Color.Transparent
        ButtonWU.BackColor = Drawing.Color.Transparent
        ButtonEmail.BackColor = Drawing.Color.Transparent
        ButtonClear.BackColor = Drawing.Color.Transparent
        txtnotes.Enabled = True
        lblnotes.Enabled = True

    End Sub

    ''' <summary>
    ''' Shared by all three quantity boxes, so clicking any of them returns the flow to the payment
    ''' step.
    ''' </summary>
    Private Sub TxtQty1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtQty2.Click, TxtQty1.Click, TxtQty3.Click
        ' REQUET_STEP drops to 4 on each click, even when the guard below skips the restyling and
        ' locking.
        REQUET_STEP = 4
        If OptDpex.Enabled = False Then

            ButtonAllProducts.BackColor = Drawing.Color.Transparent
            ButtonAuto.BackColor = Drawing.Color.Transparent
            ButtonMoto.BackColor = Drawing.Color.Transparent
            ButtonTraining.BackColor = Drawing.Color.Transparent
            ButtonChecking.BackColor = Drawing.Color.Transparent
            ButtonDocuments.BackColor = Drawing.Color.Transparent
            ListFunction.BackColor = Color.White
            ListItems.BackColor = Color.White
            ' GroupPayment is highlighted as the next step after the quantities.
            GroupPayment.BackColor = Color.LightBlue
            GroupShip.BackColor = Color.Transparent
            TxtQty1.BackColor = Drawing.Color.Bisque
            TxtQty2.BackColor = Drawing.Color.Bisque
            TxtQty3.BackColor = Drawing.Color.Bisque
            txtnotes.BackColor = Drawing.Color.White
            CheckConfirm.BackColor = Drawing.Color.Transparent
            ButtonPaypal.BackColor = Drawing.Color.Transparent
            ButtonWU.BackColor = Drawing.Color.Transparent
            ButtonEmail.BackColor = Drawing.Color.Transparent
            ButtonClear.BackColor = Drawing.Color.Transparent
            ' Shipping, notes and confirmation are disabled and the tick is cleared, so later
            ' steps cannot be used until the payment option is chosen again. The payment handler's
            ' call to group_ship_click can then re-enable them.
            GroupShip.Enabled = False
            txtnotes.Enabled = False
            lblnotes.Enabled = False
            CheckConfirm.Enabled = False
            CheckConfirm.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so the guard below limits the update
    ''' to the moment USD becomes selected.
    ''' </summary>
    Private Sub OptUSD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptUSD.CheckedChanged
        If OptUSD.Checked = True Then
            ' Val reads only the leading numeric part with a period as the decimal separator and
            ' gives 0 for text that is not a number. For example, "120", "15.5" and "2.456" sum to
            ' 137.956, which "#.##" formats as "137.96". Val("1,200") counts as 1, and a sum of
            ' 0.5 shows as ".5".
            TxtTotal.Text = Format(Val(TxtSubtotal.Text) + Val(TxtShip.Text) + Val(TxtBank.Text), "#.##")
            ' The label is switched by text replacement, so if it contains no "VND" it is left
            ' unchanged apart from the colour.
            lbltotal.Text = lbltotal.Text.Replace("VND", "USD")
            lbltotal.ForeColor = Color.Black
        End If
    End Sub

End Class
