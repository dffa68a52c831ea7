' Drives the product-selection side of the order form, where category buttons fill a product list
' and a checkable function list. All Products and Auto load both lists, while Moto, Training and
' Checking load only products. Checking functions narrows the product list to products whose
' GET_FUNCTION string contains every checked function code. REQUET_STEP records which step the
' user is on, and AUTO_CATEGORY records which full product list the filter reloads before
' narrowing. The language options decide which translated entries are added, but function codes 01
' to 25 mean the same in both languages, so filtering does not depend on language.
Partial Public Class FrmOrder1002


    ''' <summary>
    ''' Shows the product, function, item, note, payment and shipping areas and sets fixed sizes.
    ''' Each list is kept smaller than its group box (415 by 229 inside 420 by 246, and 305 by 229
    ''' inside 311 by 246), which leaves about 17 pixels of height for the box caption and border.
    ''' </summary>
    Private Sub showMiniScreen()
        Me.GroupBoxProduct.Visible = True
        Me.GroupBoxProduct.Width = 420
        Me.GroupBoxProduct.Height = 246
        Me.ListItems.Visible = True
        Me.ListItems.Width = 415
        Me.ListItems.Height = 229

        Me.GroupBoxFunction.Visible = True
        Me.GroupBoxFunction.Width = 311
        Me.GroupBoxFunction.Height = 246
        Me.ListFunction.Visible = True
        Me.ListFunction.Width = 305
        Me.ListFunction.Height = 229

        Me.GroupItem.Visible = True
        Me.GroupBoxNote.Visible = True
        Me.GroupPayment.Visible = True
        Me.GroupShip.Visible = True

        Me.lblnotes.Visible = True
        Me.lblform.Visible = True
        Me.txtnotes.Visible = True
        Me.Lbl_VAT.Visible = True
        Me.CheckConfirm.Visible = True

    End Sub
    ''' <summary>
    ''' Starts a selection over the full catalogue. AUTO_CATEGORY is set to False, so a later
    ''' function check reloads LOAD_ALL_ITEMS rather than the auto list. REQUET_STEP 1 marks the
    ''' function choice as the current step.
    ''' </summary>
    Private Sub ButtonAllProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllProducts.Click
        REQUET_STEP = 1
        AUTO_CATEGORY = False
        Me.TabControl2.SelectTab(0)
        ' Clearing runs before loading, so the new lists replace whatever the previous category
        ' left in the form.
        Call CLEAR_ALL()
        Call LOAD_ALL_ITEMS()
        Call LOAD_ALL_FUNTION()

        Call showFullScreen()
        ' Each category button resets every button and input area to its neutral colour, so no
        ' earlier category stays highlighted.
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent

        ' Light blue marks the function list as the place to act next, because this category
        ' filters by function before a product is chosen.
        Me.ListFunction.BackColor = Color.LightBlue
        Me.ListItems.BackColor = Color.White
        Me.GroupPayment.BackColor = Color.Transparent
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.Bisque
        Me.TxtQty2.BackColor = Color.Bisque
        Me.TxtQty3.BackColor = Color.Bisque
        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent
        Me.ButtonPaypal.BackColor = Color.Transparent

        Me.ButtonWU.BackColor = Color.Transparent
        Me.ButtonEmail.BackColor = Color.Transparent
        Me.ButtonClear.BackColor = Color.Transparent

    End Sub


    ''' <summary>
    ''' Same flow as the All Products button, but AUTO_CATEGORY is set to True. Later function
    ''' checks therefore rebuild the product list from LOAD_AUTO_ITEMS, and the function list comes
    ''' from LOAD_AUTO_FUNTION.
    ''' </summary>
    Private Sub ButtonAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAuto.Click
        REQUET_STEP = 1
        AUTO_CATEGORY = True
        Me.TabControl2.SelectTab(0)
        Call CLEAR_ALL()
        Call LOAD_AUTO_ITEMS()
        Call LOAD_AUTO_FUNTION()

        Call showFullScreen()
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent

        Me.ListFunction.BackColor = Color.LightBlue
        Me.ListItems.BackColor = Color.White
        Me.GroupPayment.BackColor = Color.Transparent
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.Bisque
        Me.TxtQty2.BackColor = Color.Bisque
        Me.TxtQty3.BackColor = Color.Bisque
        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent
        Me.ButtonPaypal.BackColor = Color.Transparent

        Me.ButtonWU.BackColor = Color.Transparent
        Me.ButtonEmail.BackColor = Color.Transparent
        Me.ButtonClear.BackColor = Color.Transparent

    End Sub

    ''' <summary>
    ''' The product choice follows the function choice: the category's full list, narrowed to the
    ''' products that offer every checked function. Nothing is done while the list is being emptied.
    ''' </summary>
    Private Sub ListFunction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListFunction.SelectedIndexChanged
        ' Returns early when the function list is empty, because the filter then has nothing to
        ' apply.
        If Me.ListFunction.Items.Count = 0 Then Exit Sub
        ' Moves to step 2 and swaps the highlight from the function list to the product list, so
        ' the product choice is now the active step.
        REQUET_STEP = 2
        Me.ListFunction.BackColor = Color.White
        Me.ListItems.BackColor = Color.LightBlue
        ' The list is rebuilt in full on every change, so unchecking a function brings back
        ' products that an earlier, stricter filter had removed. If no function is checked, the
        ' inner loop never removes anything and the whole category list stays.
        If AUTO_CATEGORY Then
            Call LOAD_AUTO_ITEMS()
        Else
            Call LOAD_ALL_ITEMS()
        End If
        ' Iterates over a copied list because products are removed from ListItems.Items inside the
        ' loop, and changing a collection while enumerating it directly would raise an error.
        For Each PRODUCT As Object In Me.ListItems.Items.Cast(Of Object).ToList()
            ' The code is taken as ITEM1 takes it.
            Dim offers As String = " " & GET_FUNCTION(Trim(Replace(Strings.Left(CStr(PRODUCT), 8), "-", " "))) & " "
            For Each FUNC As Object In Me.ListFunction.CheckedItems
                ' Uses the two-digit prefix of the function entry, such as "05" from "05 KEY
                ' PROGRAMMER", as a whole token. Matching " 05 " rather than "05" keeps it from
                ' matching inside another token that merely contains those digits.
                If Not offers.Contains(" " & Strings.Left(CStr(FUNC), 2) & " ") Then
                    ' A product is dropped as soon as one checked function is missing. Exit For
                    ' stops testing further functions for a product that has already been removed.
                    Me.ListItems.Items.Remove(PRODUCT)
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Loads only the product list and leaves the function list unfilled, so the user starts
    ''' directly at the product step (REQUET_STEP 2, product list highlighted). AUTO_CATEGORY is not
    ''' changed here, so it keeps the value set by the last All Products or Auto click.
    ''' </summary>
    Private Sub ButtonMoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoto.Click
        REQUET_STEP = 2
        Me.TabControl2.SelectTab(0)
        Call CLEAR_ALL()
        Call LOAD_MOTO_ITEMS()


        Call showFullScreen()
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent

        ' Unlike the All Products and Auto buttons, this button highlights the product list rather
        ' than the function list, because no function filtering step comes first.
        Me.ListFunction.BackColor = Color.White
        Me.ListItems.BackColor = Color.LightBlue
        Me.GroupPayment.BackColor = Color.Transparent
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.Bisque
        Me.TxtQty2.BackColor = Color.Bisque
        Me.TxtQty3.BackColor = Color.Bisque
        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent
        Me.ButtonPaypal.BackColor = Color.Transparent

        Me.ButtonWU.BackColor = Color.Transparent
        Me.ButtonEmail.BackColor = Color.Transparent
        Me.ButtonClear.BackColor = Color.Transparent

    End Sub

    ''' <summary>
    ''' Follows the same pattern as the Moto button, using the training product list. Only products
    ''' are loaded, the product step is active, and AUTO_CATEGORY is left as it was.
    ''' </summary>
    Private Sub ButtonTraining_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTraining.Click
        REQUET_STEP = 2
        Me.TabControl2.SelectTab(0)
        Call CLEAR_ALL()
        Call LOAD_TRAINNING_ITEMS()


        Call showFullScreen()
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent

        Me.ListFunction.BackColor = Color.White
        Me.ListItems.BackColor = Color.LightBlue
        Me.GroupPayment.BackColor = Color.Transparent
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.Bisque
        Me.TxtQty2.BackColor = Color.Bisque
        Me.TxtQty3.BackColor = Color.Bisque
        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent
        Me.ButtonPaypal.BackColor = Color.Transparent

        Me.ButtonWU.BackColor = Color.Transparent
        Me.ButtonEmail.BackColor = Color.Transparent
        Me.ButtonClear.BackColor = Color.Transparent


    End Sub

    ''' <summary>
    ''' Follows the same pattern as the Moto button, using the checking product list. Only products
    ''' are loaded, the product step is active, and AUTO_CATEGORY is left as it was.
    ''' </summary>
    Private Sub ButtonChecking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChecking.Click
        REQUET_STEP = 2
        Me.TabControl2.SelectTab(0)
        Call CLEAR_ALL()
        Call LOAD_CHECK_ITEMS()


        Call showFullScreen()
        Me.ButtonAllProducts.BackColor = Color.Transparent
        Me.ButtonAuto.BackColor = Color.Transparent
        Me.ButtonMoto.BackColor = Color.Transparent
        Me.ButtonTraining.BackColor = Color.Transparent
        Me.ButtonChecking.BackColor = Color.Transparent
        Me.ButtonDocuments.BackColor = Color.Transparent
        Me.ButtonTraining1.BackColor = Color.Transparent
        Me.ListFunction.BackColor = Color.White
        Me.ListItems.BackColor = Color.LightBlue
        Me.GroupPayment.BackColor = Color.Transparent
        Me.GroupShip.BackColor = Color.Transparent

        Me.TxtQty1.BackColor = Color.Bisque
        Me.TxtQty2.BackColor = Color.Bisque
        Me.TxtQty3.BackColor = Color.Bisque
        Me.txtnotes.BackColor = Color.White
        Me.CheckConfirm.BackColor = Color.Transparent
        Me.ButtonPaypal.BackColor = Color.Transparent

        Me.ButtonWU.BackColor = Color.Transparent
        Me.ButtonEmail.BackColor = Color.Transparent
        Me.ButtonClear.BackColor = Color.Transparent

    End Sub

    ''' <summary>
    ''' Only resets the step to 1 and shows the first tab. It does not clear or load any list, and
    ''' it has no Handles clause of its own.
    ''' </summary>
    Private Sub ButtonAccessory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        REQUET_STEP = 1
        Me.TabControl2.SelectTab(0)
    End Sub

    ''' <summary>
    ''' Fills the product list for the auto category. Each entry has the form " CODE - description"
    ''' with one leading space, and the filter reads the code from the first 8 characters. A code
    ''' must therefore fit in 7 characters after that space; "ET1024A" fits exactly, and a longer
    ''' code would be cut off.
    ''' </summary>
    Private Sub LOAD_AUTO_ITEMS()
        With Me.ListItems.Items
            ' Clearing first makes every call return the same list, which lets the function filter
            ' rebuild from scratch on each change.
            .Clear()


            .Add(" AC1001 - SARAI ")
            .Add(" AC1002 - S4 TRIP ")
            .Add(" CRT001 - COMMON RAIL INJECTOR & PUMP TESTER ")

            .Add(" EC1001 - DIDITOOL - ADV ")
            .Add(" EC1002 - KEY PROGRAMMER ")
            .Add(" EC1003 - DIGITOOL - BASIC ")
            .Add(" EC1004 - DIGITOOL - PRO ")
            .Add(" EC1005 - PIN CODE CACULATOR ")

            .Add(" ET1001 - OBD-II SCANTOOL ")
            .Add(" ET1002 - EFI SCAN 1.5+ ")
            .Add(" ET1003 - OBD-I GM SCANNER ")
            .Add(" ET1004 - MITSUSCAN ")
            .Add(" ET1006 - MIL CODE 1.0 ")
            .Add(" ET1007 - A SCANNER ")
            .Add(" ET1008A - JK SCANNER (FULL KIT) ")
            .Add(" ET1008B - JK SCANNER (STANDARD) ")
            .Add(" ET1009 - EU SCANNER ")
            .Add(" ET1010 - HD READER ")
            .Add(" ET1011 - US SCANNER ")
            .Add(" ET1012 - HD SCANNER ")
            .Add(" ET1013 - GIT SCAN ")
            .Add(" ET1014A - MD SCANNER (FULL KIT) ")
            .Add(" ET1014B - MD SCANNER (STANDARD) ")

            .Add(" ET1015 - VCI SCANNER  ")
            .Add(" ET1016 - CUMMINS SCANNER  ")
            .Add(" ET1017 - BMW SCANNER  ")
            .Add(" ET1018 - MERCEDES SCANNER  ")
            .Add(" ET1023 - GDS HYUNDAI - KIA  ")
            .Add(" ET1024A - GIT SCAN II (FULL KIT)")
            .Add(" ET1024B - GIT SCAN II (ASIAN + TRUCK + VMI KIT)")
            .Add(" ET1024C - GIT SCAN II (ASIAN + TRUCK KIT ")
            .Add(" ET1024D - GIT SCAN II (STANDARD KIT)")
            .Add(" ET1024E - GIT SCAN II (MINI KIT)")
            .Add(" ET1024G - GIT SCAN II (TRADE KIT FOR CAR)")
            .Add(" ET1024H - GIT SCAN II (TRADE KIT FOR CAR, TRUCK)")

            .Add(" ET1025 - FORD VCM II SCANNER ")

            ' The English and Vietnamese blocks are separate If statements, not ElseIf. Whichever
            ' options are checked each add their entries, and if neither is checked only the
            ' shared entries before and after these blocks appear.
            If Me.opt_english.Checked = True Then
                .Add(" CM1001 - INJECTOR CLEANER - Equipment for cleaning and checking injector ")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Equipment for cleaning injector ")
                .Add(" CM1003 - ECO-WORKSHOP - Noise Reduction And Catalytic Converter Device ")

                .Add(" ET1019 - USB LINK SCANNER ")
                .Add(" ET1005 - DTD CODE (Download file via Email) ")
                .Add(" ET1020 - PC AUTOCOM  ")
                .Add(" ET1022 - CAT SCANNER  ")

                .Add(" DIA001 - BASIC PACK - CAR DIAGNOSTIC TOOL ")
                .Add(" DIA002 - FULL PACK - CAR DIAGNOSTIC TOOL  ")
                .Add(" DIA003 - ASIAN CAR PACK- CAR DIAGNOSTIC TOOL  ")
                .Add(" DIA006A - MAXISYS PRO (FULL KIT)")
                .Add(" DIA006B - MAXISYS PRO (TRADE KIT)")
                .Add(" DIA006C - MAXISYS PRO (STANDARD)")

                .Add(" DIA004A - MAXIDAS (FULL KIT)")
                .Add(" DIA004B - MAXIDAS (STANDARD)")



                .Add(" DIA005 - SAVING PACK - CAR DIAGNOSTIC TOOL  ")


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

                .Add(" EC1006 - KD900")

                .Add(" MT008A - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (1 set)")
                .Add(" MT008B - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (5 sets)")
                .Add(" MT008C - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (10 sets)")
                .Add(" MT008D - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (20 sets)")

            End If


            If Me.opt_vietnam.Checked = True Then
                .Add(" CM1001 - INJECTOR CLEANER - Thiết bị làm sạch và kiểm tra kim phun nhiên liệu")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Thiết bị làm sạch kim phun nhiên liệu")
                .Add(" CM1003 - ECO-WORKSHOP - Thiết bị giảm ô nhiễm môi trường cho xưởng sửa chữa ô tô, xe máy")
                .Add(" CM1004 - Dung dịch làm sạch kim phun điện tử")

                .Add(" ET1019 - USB LINK SCANNER (Xe tải Mỹ, Nhật)  ")
                ' The DTD CODE PC and Mobile entries append CheckVersion.Server_DTDCODE_V after
                ' the description. The code part at the start of the entry is unaffected, so the
                ' filter still reads "ET1005A" or "ET1005B".
                .Add(" ET1005A - DTD CODE PC (Cho hệ điều hành Windows)" & CheckVersion.Server_DTDCODE_V)
                .Add(" ET1005B - DTD CODE Mobile (Cho hệ điều hành Android)" & CheckVersion.Server_DTDCODE_V)
                .Add(" ET1005C - DTD CODE (Phí gia hạn 1 năm tiếp theo)")

                .Add(" ET1020 - PC AUTOCOM (Xe du lịch, xe tải, xe Bus)  ")
                .Add(" ET1022 - CAT SCANNER (Xe sử dụng động cơ Caterpillar)  ")

                .Add(" DIA001 - Gói cơ bản - Thiết bị chuẩn đoán lỗi ô tô ")
                .Add(" DIA002 - Gói đầy đủ - Bộ thiết bị chuẩn đoán lỗi ô tô ")

                .Add(" DIA003 - Gói linh hoạt - Thiết bi chẩn đoán lỗi xe Hàn Quốc & Nhật Bản ")

                .Add(" DIA006A - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (FULL KIT)")
                .Add(" DIA006B - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (TRADE KIT)")
                .Add(" DIA006C - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (STANDARD)")

                .Add(" DIA004A - MAXIDAS - Thiết bị chẩn đoán lỗi ô tô tích hợp (FULL KIT)")
                .Add(" DIA004B - MAXIDAS - Thiết bị chẩn đoán lỗi ô tô tích hợp (STANDARD)")

                .Add(" DIA005 - Gói tiết kiệm - Bộ thiết bị chuẩn đoán lỗi ô tô")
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
                ' This oil-measuring tool is listed only in the Vietnamese block and has no
                ' English counterpart here.
                .Add(" MS010 - DỤNG CỤ ĐO DẦU HỒI ĐỘNG CƠ DIESEL ")
                .Add(" EC1006 - KD900 - Thiết bị lập trình điều khiển khóa cửa từ xa ô tô ")


                .Add(" MT008A - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 1 bộ)")
                .Add(" MT008B - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 5 bộ)")
                .Add(" MT008C - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 10 bộ)")
                .Add(" MT008D - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 20 bộ)")

            End If

            'Equipment
            .Add(" MS001 - AUTO SCOPE ")
            ' These equipment, document and cable entries are added for every language, after the
            ' language-specific entries.
            .Add(" MS002 - IGNITION TIMING LIGHT ")
            .Add(" MS003 - CAR METER ")
            .Add(" MS004 - P TESTER ")
            .Add(" MS005 - AUTO SIMULATOR ")
            .Add(" MS006 - A/F TESTER ")

            .Add(" MS007 - AUTOSCOPE - PRO")
            .Add(" MS008 - AUTOSCOPE - VISO ")
            .Add(" MS009 - AUTO SIMULATOR - PRO ")


            .Add(" SW1001 - VEHICLE TECHNICAL DOCUMENT")
            .Add(" PW1001 - WALL PIC ")
            .Add(" AP0012 - GIT TRUCK/BUS CABLE ")
            .Add(" AP0013 - MERCEDES SPRINTER CABLE ")
        End With
    End Sub


    ''' <summary>
    ''' Fills the function list for the auto category in the language that is selected. Both
    ''' languages use the same two-digit numbers 01 to 25 for the same meaning, because the filter
    ''' compares only the first two characters of each function entry.
    ''' </summary>
    Private Sub LOAD_AUTO_FUNTION()
        '---------------------VIETNAMESE---------------------

        If Me.opt_vietnam.Checked = True Then
            With Me.ListFunction.Items
                .Clear()
                ' Each entry must start with a two-digit code. A single-digit number would break
                ' the two-character prefix that the product filter matches against.
                .Add("01 Đọc/xóa mã lỗi, khởi tạo ECU")
                .Add("02 Thông số hiện hành")
                .Add("03 Kích hoạt kiểm tra cơ cấu chấp hành")
                .Add("04 Khởi tạo lại phần mềm gốc")

                .Add("05 Lập trình chìa khóa")
                .Add("06 Nhập mã số dữ liệu kim phun máy dầu")

                .Add("07 Hỗ trợ thông tin")
                .Add("08 Hỗ trợ nhà sản xuất: Châu Âu")
                .Add("09 Hỗ trợ nhà sản xuất: Nhật Bản")
                .Add("10 Hỗ trợ nhà sản xuất: Hàn Quốc")
                .Add("11 Hỗ trợ nhà sản xuất: Mỹ")


                .Add("12 Điện áp sử dụng trên xe 12V")
                .Add("13 Điện áp sử dụng trên xe 24V")


                .Add("14 Chỉ làm việc với: Hệ thống động cơ")
                .Add("15 Chỉ làm việc với: Hệ thống động cơ, AT, ABS, SRS")
                .Add("16 Làm việc với: Tất cả các hệ thống")

                .Add("17 Kiểu động cơ xăng")
                .Add("18 Kiểu động cơ dầu")

                .Add("19 Chuẩn giao thức và kiểu giắc cắm: OBD-I")
                .Add("20 Chuẩn giao thức và kiểu giắc cắm: MOBD,EOBD,JOBD")
                .Add("21 Chuẩn giao thức và kiểu giắc cắm: OBD-II")
                .Add("22 Chuẩn giao thức và kiểu giắc cắm: J1708/J1587/J1939")

                .Add("23 Hỗ trợ theo năm sản xuất: Từ 1990")
                .Add("24 Hỗ trợ theo năm sản xuất: Từ 1996")
                .Add("25 Hỗ trợ theo năm sản xuất: Từ 2004")

            End With
        '---------------------ENGLISH---------------------
        ElseIf Me.opt_english.Checked = True Then
            ' The English list matches the Vietnamese one entry for entry by number, so switching
            ' language does not change what any checked code filters on.
            With Me.ListFunction.Items
                .Clear()
                .Add("01 READ/CLEAR FAULT CODES, RESET ECU")
                .Add("02 LIVE/CURRENT DATA")
                .Add("03 ACTIVE TEST")
                .Add("04 RECOVER SOFTWARE")


                .Add("05 KEY PROGRAMMER")
                .Add("06 ENTER IQR CODE")

                .Add("07 VEHICLE INFORMATION")
                .Add("08 SUPPORT FOR MANUFACTURERS: EURO")
                .Add("09 SUPPORT FOR MANUFACTURERS: JAPAN")
                .Add("10 SUPPORT FOR MANUFACTURERS: KOREA")
                .Add("11 SUPPORT FOR MANUFACTURERS: USA")


                .Add("12 VEHICLE VOLTAGE (12V)")
                .Add("13 VEHICLE VOLTAGE (24V)")

                .Add("14 SYSTEM ABLE TO WORK: ENGINE ONLY ")
                .Add("15 SYSTEM ABLE TO WORK: ENGINE, AT, ABS, SRS")
                .Add("16 SYSTEM ABLE TO WORK: ALL ELECTRONIC SYS.")

                .Add("17 ENGINE TYPE (GAS)")
                .Add("18 ENGINE TYPE (DIESEL)")

                .Add("19 Support Protocols & Connectors: OBD-I")
                .Add("20 Support Protocols & Connectors:MOBD,EOBD,JOBD")
                .Add("21 Support Protocols & Connectors: OBD-II")
                .Add("22 Support Protocols & Connectors: J1708/J1587/J1939")

                .Add("23 SUPPORT FOR MANUF. YEAR: Since 1990")
                .Add("24 SUPPORT FOR MANUF. YEAR: Since 1996 in USA")
                .Add("25 SUPPORT FOR MANUF. YEAR: Since 2004 in ASIAN")

            End With

        End If


    End Sub


End Class
