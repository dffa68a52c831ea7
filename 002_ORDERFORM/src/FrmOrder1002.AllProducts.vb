' Fills two list controls on the order form with fixed text. ListItems gets product entries
' written as "code - description", and ListFunction gets 25 numbered feature labels. Which entries
' appear depends on the Checked state of opt_english and opt_vietnam at the time of the call.
' LOAD_ALL_ITEMS adds a shared leading block, then language-specific blocks, then a shared
' trailing block. Several product entries append the current value of a Server_* field at call
' time, so those fields must already hold their values before the list is built, or the entries
' will not show them.
Partial Public Class FrmOrder1002

#Region "LOAD DATA"
    ''' <summary>
    ''' The list is built in three stages, and entries appear in the order they are added. If
    ''' neither option reports Checked, only the shared entries appear. The two language checks are
    ''' separate If blocks rather than an If/ElseIf, so if both report Checked, both blocks are
    ''' added, English first, and any code shared by both (for example MT007A) then appears twice.
    ''' </summary>
    Private Sub LOAD_ALL_ITEMS()
        With ListItems.Items
            ' Clearing first means a repeat call replaces the whole list instead of appending a
            ' second copy of every entry.
            .Clear()

            ' Entries are stored verbatim, including the leading and trailing padding spaces,
            ' which vary from line to line. Any code that compares or splits a selected entry has
            ' to match this exact text, with the product code before the first " - ".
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
            ' ET2030 and ET2031 sit inside the shared ET10xx run, so they are offered whatever
            ' language is chosen.
            .Add(" ET2030 - CAR CLEANER")
            .Add(" ET2031 - VF MANAGER 2.2 ")

            .Add(" ET1023 - GDS HYUNDAI - KIA  ")

            ' The GIT SCAN II kit variants share the code stem ET1024 and differ only by the
            ' letter suffix and the kit text in parentheses.
            .Add(" ET1024A - GIT SCAN II (FULL KIT)")
            .Add(" ET1024B - GIT SCAN II (ASIAN + TRUCK + VMI KIT)")
            .Add(" ET1024C - GIT SCAN II (ASIAN + TRUCK KIT ")
            .Add(" ET1024D - GIT SCAN II (STANDARD KIT)")
            .Add(" ET1024E - GIT SCAN II (MINI KIT)")
            .Add(" ET1024G - GIT SCAN II (TRADE KIT FOR CAR)")
            .Add(" ET1024H - GIT SCAN II (TRADE KIT FOR CAR, TRUCK)")


            .Add(" ET1025 - FORD VCM II SCANNER ")

            ' English-only entries. Products such as ET1019, ET1020, ET1022 and the DIA, DC and MT
            ' series must be listed once here and once in the Vietnamese block, so adding a
            ' product to one language means editing both blocks.
            If opt_english.Checked = True Then

                .Add(" CM1003 - ECO-WORKSHOP - Noise Reduction And Catalytic Converter Device ")
                .Add(" CM1001 - INJECTOR CLEANER - Equipment for cleaning and checking injector ")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Equipment for cleaning injector ")
                ' English offers DTD CODE as the single code ET1005. The Vietnamese block instead
                ' splits it into ET1005A, ET1005B and ET1005C.
                .Add(" ET1005 - DTD CODE (Download file via Email) ")
                .Add(" ET1019 - USB LINK SCANNER ")
                .Add(" ET1020 - PC AUTOCOM  ")
                .Add(" ET1022 - CAT SCANNER  ")

                .Add(" EC1006 - KD900")

                .Add(" DIA001 - BASIC PACK - CAR DIAGNOSTIC TOOL ")
                .Add(" DIA002 - FULL PACK - CAR DIAGNOSTIC TOOL  ")
                .Add(" DIA003 - ASIAN CAR PACK- CAR DIAGNOSTIC TOOL  ")
                .Add(" DIA006A - MAXISYS PRO (FULL KIT)")
                .Add(" DIA006B - MAXISYS PRO (TRADE KIT)")
                .Add(" DIA006C - MAXISYS PRO (STANDARD)")
                .Add(" DIA004A - MAXIDAS (FULL KIT)")
                .Add(" DIA004B - MAXIDAS (STANDARD)")
                .Add(" DIA005 - SAVING PACK - CAR DIAGNOSTIC TOOL  ")

                ' The ET20xx training equipment codes follow. ET2038 exists only in the Vietnamese
                ' block.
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
                ' ET2034 and ET2035 have identical descriptions, so only the code tells these two
                ' entries apart.
                .Add(" ET2034 - COMMONRAIL DIESEL - EQUIMENT FOR TRAINING ")
                .Add(" ET2035 - COMMONRAIL DIESEL - EQUIMENT FOR TRAINING ")
                .Add(" ET2036 - AUTOMOTIVE CAN BUS SYSTEM FOR TRAINING ")
                .Add(" ET2037 - ELECTRONIC STEERING SYSTEM FOR TRAINING ")
                .Add(" ET2040 - OBD-II SENSOR KIT FOR TRAINING ")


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

                ' The server value is concatenated directly before the pack size with no added
                ' separator, so any spacing must come from the field itself. For example, a value
                ' of "X " gives "... System X (2 sets)". A field that is Nothing concatenates as
                ' an empty string in VB.
                .Add(" MT007A - FIO 2 - Accesory Optimize PGM-FI System " & Server_FIO & "(2 sets)")
                .Add(" MT007B - FIO 2 - Accesory Optimize PGM-FI System " & Server_FIO & "(5 sets)")
                .Add(" MT007C - FIO 2 - Accesory Optimize PGM-FI System " & Server_FIO & "(15 sets)")
                .Add(" MT007D - FIO 2 - Accesory Optimize PGM-FI System " & Server_FIO & "(30 sets)")
                ' The FIO 2S variants use Server_FIOS instead of Server_FIO. The pack sizes (2, 5,
                ' 15, 30) are the same as for FIO 2.
                .Add(" MT007E - FIO 2S - Accesory Optimize PGM-FI System " & Server_FIOS & "(2 sets)")
                .Add(" MT007F - FIO 2S - Accesory Optimize PGM-FI System " & Server_FIOS & "(5 sets)")
                .Add(" MT007G - FIO 2S - Accesory Optimize PGM-FI System " & Server_FIOS & "(15 sets)")
                .Add(" MT007H - FIO 2S - Accesory Optimize PGM-FI System " & Server_FIOS & "(30 sets)")


                ' MT008 packs carry no server value, and their set counts (1, 5, 10, 20) differ
                ' from the MT007 series.
                .Add(" MT008A - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (1 set)")
                .Add(" MT008B - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (5 sets)")
                .Add(" MT008C - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (10 sets)")
                .Add(" MT008D - FIO 4 CHs - Accesory Optimize PGM-FI System (Model: 4CHs) (20 sets)")

                .Add(" MT1004 - D5 - EQUIPMENT READ, WRITE PIAGGIO TRANSPONDER")

                ' Unlike the other entries, CL001 and CL002 have no leading space here, while
                ' their Vietnamese counterparts do. The same code therefore begins differently
                ' depending on the language.
                .Add("CL001 - motorcyle electronic, electric trainning course (standad course) ")
                .Add("CL002 - oto electronic, electric trainning course (standad course) ")

                ' Each MOTODATA platform appends its own server field. The renewal entry MT002D
                ' has none.
                .Add(" MT002A - MOTODATA PC (For Windows OS) " & Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (For Android OS) " & Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (For iOS) " & Server_MOTODATA_IOS)
                .Add(" MT002D - MOTODATA RENEWAL FEE (For 01 year)")

            End If

            ' Vietnamese-only entries. The ordering differs from the English block. For example,
            ' CM1001 comes before CM1003 here, and DIA004 comes before DIA006.
            If opt_vietnam.Checked = True Then
                .Add(" CM1001 - INJECTOR CLEANER - Thiết bị làm sạch và kiểm tra kim phun nhiên liệu")
                .Add(" CM1002 - MINI-INJECTOR CLEANER - Thiết bị làm sạch kim phun nhiên liệu")
                .Add(" CM1003 - ECO-WORKSHOP - Thiết bị giảm ô nhiễm môi trường cho xưởng sửa chữa ô tô, xe máy")
                ' CM1004 appears only in this block and has no English counterpart.
                .Add(" CM1004 - Dung dịch làm sạch kim phun điện tử")
                .Add(" EC1006 - KD900 - Thiết bị lập trình điều khiển khóa cửa từ xa ô tô ")
                ' ET1005A and ET1005B both append Server_DTDCODE_V right after the closing
                ' parenthesis, with no space between them. ET1005C carries no server value.
                .Add(" ET1005A - DTD CODE PC (Cho hệ điều hành Windows)" & Server_DTDCODE_V)
                .Add(" ET1005B - DTD CODE Mobile (Cho hệ điều hành Android)" & Server_DTDCODE_V)
                .Add(" ET1005C - DTD CODE (Phí gia hạn 1 năm tiếp theo)")
                .Add(" ET1019 - USB LINK SCANNER (Xe tải Mỹ, Nhật)  ")
                .Add(" ET1020 - PC AUTOCOM (Xe du lịch, xe tải, xe Bus)  ")
                .Add(" ET1022 - CAT SCANNER (Xe sử dụng động cơ Caterpillar)  ")


                .Add(" DIA001 - Gói cơ bản - Thiết bị chuẩn đoán lỗi ô tô ")
                .Add(" DIA002 - Gói đầy đủ - Bộ thiết bị chuẩn đoán lỗi ô tô ")
                .Add(" DIA003 - Gói linh hoạt - Thiết bi chẩn đoán lỗi xe Hàn Quốc & Nhật Bản ")
                .Add(" DIA004A - MAXIDAS - Thiết bị chẩn đoán lỗi ô tô tích hợp (FULL KIT)")
                .Add(" DIA004B - MAXIDAS - Thiết bị chẩn đoán lỗi ô tô tích hợp (STANDARD)")
                .Add(" DIA006A - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (FULL KIT)")
                .Add(" DIA006B - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (TRADE KIT)")
                .Add(" DIA006C - MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô (STANDARD)")
                .Add(" DIA005 - Gói tiết kiệm - Bộ thiết bị chuẩn đoán lỗi ô tô")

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
                ' ET2038 is listed only for Vietnamese.
                .Add(" ET2038 - TỔNG THÀNH PHUN XĂNG ĐA ĐIỂM ĐÁNH LỬA ĐIỆN TỬ OBD-II VÀ ĐIỀU HÒA ")

                .Add(" ET2040 - KIT THỰC HÀNH CẢM BIẾN Ô TÔ OBD-II ")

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

                ' MT007E to MT007H are FIO 2S in both languages.
                .Add(" MT007A - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIO & "(Gói 2 bộ)")
                ' The code stems and pack sizes mirror the English MT007 entries, and these use
                ' the same Server_FIO value.
                .Add(" MT007B - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIO & "(Gói 5 bộ)")
                .Add(" MT007C - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIO & "(Gói 15 bộ)")
                .Add(" MT007D - FIO 2 - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIO & "(Gói 30 bộ)")

                .Add(" MT007E - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIOS & "(Gói 2 bộ)")
                .Add(" MT007F - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIOS & "(Gói 5 bộ)")
                .Add(" MT007G - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIOS & "(Gói 15 bộ)")
                .Add(" MT007H - FIO 2S - Phụ kiện tối ưu hệ thống PGM-FI " & Server_FIOS & "(Gói 30 bộ)")


                .Add(" MT008A - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 1 bộ)")
                .Add(" MT008B - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 5 bộ)")
                .Add(" MT008C - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 10 bộ)")
                .Add(" MT008D - FIO 4 CHs - Phụ kiện tối ưu hệ thống PGM-FI (Model: 4CHs) (Gói 20 bộ)")

                .Add(" MT1004 - D5 - THIẾT BỊ ĐỌC, GHI THÔNG TIN CHIP CHÌA KHÓA PIAGGIO")

                ' MS010 is offered only in Vietnamese, and it sits apart from the shared MS001 to
                ' MS009 run at the end.
                .Add(" MS010 - DỤNG CỤ ĐO DẦU HỒI ĐỘNG CƠ DIESEL ")

                .Add(" CL001 - Lớp bồi dưỡng kĩ thuật sửa chữa điện, điện tử xe máy (Lớp tiêu chuẩn) ")
                .Add(" CL002 - Lớp bồi dưỡng kĩ thuật sửa chữa điện, điện tử ô tô (Lớp tiêu chuẩn) ")

                .Add(" MT002A - MOTODATA PC (Cho hệ điều hành Windows) " & Server_MOTODATA_PC)
                .Add(" MT002B - MOTODATA MOBILE (Cho hệ điều hành Android) " & Server_MOTODATA_ANDROID)
                .Add(" MT002C - MOTODATA MOBILE (Cho hệ điều hành iOS) " & Server_MOTODATA_IOS)
                .Add(" MT002D - GIA HẠN 1 NĂM MOTODATA")
            End If
            ' Shared trailing block, added whatever the language state, so these entries always
            ' follow any language-specific ones.
            .Add(" MT0004 - MOTORSCAN PRO ")
            ' All MOTOSCAN 6 variants append the same Server_MOTOSCAN6 value, separated by a
            ' single space after the model name.
            .Add(" MT006H - MOTOSCAN 6H " & Server_MOTOSCAN6)
            .Add(" MT006Y - MOTOSCAN 6Y " & Server_MOTOSCAN6)
            .Add(" MT006S - MOTOSCAN 6S " & Server_MOTOSCAN6)
            .Add(" MT006HY - MOTOSCAN 6HY " & Server_MOTOSCAN6)
            .Add(" MT006HS - MOTOSCAN 6HS " & Server_MOTOSCAN6)
            .Add(" MT006M - MOTOSCAN 6M " & Server_MOTOSCAN6)
            .Add(" MT006F - MOTOSCAN 6 " & Server_MOTOSCAN6)
            ' MOTOBOX uses its own field, Server_MOTOBOX.
            .Add(" MT0006 - MOTOBOX " & Server_MOTOBOX)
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
            ' PW1001 and WP1002 have the same description and differ only in their code.
            .Add(" PW1001 - WALL PIC ")
            .Add(" WP1002 - WALL PIC ")

            .Add(" AP0012 - GIT TRUCK/BUS CABLE ")
            .Add(" AP0013 - MERCEDES SPRINTER CABLE ")

        End With
    End Sub
    ''' <summary>
    ''' Fills ListFunction with 25 labels numbered 01 to 25. The check uses ElseIf, so Vietnamese
    ''' wins when both options are checked. Clear sits inside each branch, so if neither option is
    ''' checked the list is left untouched and keeps whatever it held before.
    ''' </summary>
    Private Sub LOAD_ALL_FUNTION()
        If opt_vietnam.Checked = True Then
            With ListFunction.Items
                .Clear()
                ' Both branches add the same 25 numbered entries in the same order. A zero-based
                ' index therefore maps to the same feature in either language: index 4 holds the
                ' "05" entry, and index 24 holds "25".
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
        ElseIf opt_english.Checked = True Then
            With ListFunction.Items
                .Clear()
                ' The English labels group the numbers as follows: 01 to 11 are functions and
                ' manufacturer regions, 12 and 13 are vehicle voltage, 14 to 16 are systems
                ' covered, 17 and 18 are engine type, 19 to 22 are protocols and connectors, and
                ' 23 to 25 are model-year support.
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
#End Region
End Class
