' Drives the order form's interactive extras: product pictures that grow and show a tooltip on
' hover, shrink back on leave and open a web page on click, plus the currency total, payment
' option buttons, live-update checks, the documents view and the close sequence. Every picture
' follows the same three-handler pattern, so a new product only needs a large image, a small
' image, a tooltip text and a page address wired to its events. The close sequence relies on the
' order of events: FormClosing asks for confirmation and may send the order email, then FormClosed
' saves the customer details and shuts down the whole application.
Imports System.Management
Imports System.IO.Ports

Partial Public Class FrmOrder1002

  '#############ACTION AFTER CHOOSE VND ########################################
  Private Sub OptVND_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptVND.CheckedChanged, TxtTotal.TextChanged
    ' The handler also runs on TxtTotal.TextChanged, so while VND is selected, any other code that
    ' writes TxtTotal has that value replaced by the converted figure. Nothing happens when VND is
    ' unchecked, so switching back to USD must be handled elsewhere.
    If OptVND.Checked Then
      ' Val reads the leading digits of each box and yields 0 for an empty or non-numeric box. It
      ' always treats a period as the decimal point. Example: subtotal 100, ship 10, bank 5 and a
      ' rate of 20000 give 115 * 20000 = 2300000, shown as "2,300,000". The "0,000" part pads to
      ' four digits, so 0.5 * 20000 = 10000 shows as "10,000" but a product of 5 would show as
      ' "0,005". Separators follow the current culture.
      TxtTotal.Text = ((Val(TxtSubtotal.Text) + Val(TxtShip.Text) + Val(TxtBank.Text)) * RateUSD_VND).ToString("0,000.##")
      ' Replace only swaps the currency word, so running this again when the label already reads
      ' VND leaves it unchanged.
      lbltotal.Text = lbltotal.Text.Replace("USD", "VND")
      lbltotal.ForeColor = Color.DarkRed
    End If
  End Sub

  ' ******************************************
  ' ***PHẦN SỬ LÝ CLICK VÀO DÒNG CHỮ CHẠY*****
  ' ******************************************

  Private Sub PictureBox_Motoscan_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Motoscan.MouseHover
    ' Hover swaps in the large image. The matching MouseLeave handler restores the small one, so
    ' both resources must exist and be kept as a pair.
    PictureBox_Motoscan.Image = My.Resources.Motoscan_big
    ' The tooltip is anchored to the picture itself, so it appears next to whichever product is
    ' under the cursor.
    ToolTip1.Show("MOTOSCAN - Thiết bị xác định lỗi Mô tô, xe máy phun xăng điện tử", PictureBox_Motoscan)
  End Sub

  Private Sub PictureBox_Motoscan_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Motoscan.MouseLeave
    ' Restores the small image so the picture returns to its resting size when the cursor leaves.
    PictureBox_Motoscan.Image = My.Resources.Motoscan
  End Sub

  Private Sub PictureBox_Motoscan_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Motoscan.MouseClick
    ' Process.Start is given a web address, so the shell opens it in the default browser. A
    ' failure to launch is not caught here and would surface as an unhandled exception.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/motobike_V.htm")
  End Sub

  '#################################################################################################

  Private Sub PictureBox_Pincode_MouseHover(ByVal sesnder As Object, ByVal e As System.EventArgs) Handles PictureBox_Pincode.MouseHover
    ' The hover handler's first parameter is spelled as it stands. It is never read, so the
    ' spelling has no effect on the event wiring.
    PictureBox_Pincode.Image = My.Resources.MOTODATA_big
    ToolTip1.Show("MOTODATA - Bộ sưu tập dữ liệu sửa chữa Mô tô, xe máy", PictureBox_Pincode)
  End Sub

  Private Sub PictureBox_Pincode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Pincode.MouseLeave
    PictureBox_Pincode.Image = My.Resources.MOTODATA
  End Sub

  Private Sub PictureBox_Pincode_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Pincode.MouseClick
    ' Opens the page for this product in the default browser.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/MOTODATA.htm")
  End Sub

  ' ********************************************************************
  Private Sub PictureBox_KeyProgrammer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_KeyProgrammer.MouseHover
    ' Uses the same two images as PictureBox41, although the tooltip and the page differ.
    PictureBox_KeyProgrammer.Image = My.Resources.LOPHOC_big
    ToolTip1.Show("Lớp bồi dưỡng kỹ thuật sửa chữa điện, điện tử xe máy thế hệ mới ", PictureBox_KeyProgrammer)
  End Sub

  Private Sub PictureBox_KeyProgrammer_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_KeyProgrammer.MouseLeave
    PictureBox_KeyProgrammer.Image = My.Resources.LOPHOC
  End Sub

  Private Sub PictureBox_KeyProgrammer_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_KeyProgrammer.MouseClick
    ' Opens the training page, not a product page.
    Call Process.Start("http://selvitec.com/Training_Help/lop_xe_may.htm")
  End Sub

  ' ***********************************************************************

  Private Sub PictureBox_VE_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_VE.MouseHover
    ' Large image for hover. MouseLeave below restores the small version.
    PictureBox_VE.Image = My.Resources.MOTOBOX_big
    ToolTip1.Show("MOTOBOX - Phụ kiện MOTOSCAN để sửa chữa và hiệu chỉnh các ECU xe máy", PictureBox_VE)
  End Sub

  Private Sub PictureBox_VE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_VE.MouseLeave
    PictureBox_VE.Image = My.Resources.MOTOBOX
  End Sub

  Private Sub PictureBox_VE_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_VE.MouseClick
    ' The address lives only in this handler. Changing the page means editing this string.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/Motobox_V.htm")
  End Sub

  ' ******************************************

  Private Sub PictureBox_Tranh_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Tranh.MouseHover
    ' Same hover pattern: large image, then a Vietnamese tooltip.
    PictureBox_Tranh.Image = My.Resources.TRANH_big
    ToolTip1.Show("Sản phẩm khung tranh, ảnh kỹ thuật xe máy", PictureBox_Tranh)
  End Sub

  Private Sub PictureBox_Tranh_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Tranh.MouseLeave
    PictureBox_Tranh.Image = My.Resources.TRANH
  End Sub

  Private Sub PictureBox_Tranh_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Tranh.MouseClick
    ' Opens the page for the framed-picture product.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/Wall_pic_V.htm")
  End Sub

  ' ****************************************************************************************

  Private Sub PictureBox_CarPro_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_CarPro.MouseHover
    ' Shares its two image resources with PictureBox39 but opens a different page on click.
    PictureBox_CarPro.Image = My.Resources.DIGITOOLBASIC_big
    ToolTip1.Show("DIGITOOL-BASIC - Thiết bị kỹ thuật số sửa chữa và lập trình ECU ô tô, xe máy", PictureBox_CarPro)
  End Sub

  Private Sub PictureBox_CarPro_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_CarPro.MouseLeave
    PictureBox_CarPro.Image = My.Resources.DIGITOOLBASIC
  End Sub

  Private Sub PictureBox_CarPro_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_CarPro.MouseClick
    ' This page differs from the one PictureBox39 opens, even though both pictures show the same
    ' image.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/Digi_tool_basic.htm")
  End Sub

  ' *************************************************************************************

  Private Sub PictureBox_ODTool_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_ODTool.MouseHover
    ' For this picture, the resting image resource carries a _small suffix, unlike some of the
    ' pairs above.
    PictureBox_ODTool.Image = My.Resources.MiniInj_big
    ToolTip1.Show("MINI-INJECTOR CLEANER - Thiết bị làm sạch kim phun nhiên liệu", PictureBox_ODTool)
  End Sub

  Private Sub PictureBox_ODTool_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_ODTool.MouseLeave
    PictureBox_ODTool.Image = My.Resources.MiniInj_small
  End Sub

  Private Sub PictureBox_ODTool_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_ODTool.MouseClick
    ' The space in the page name is written as %20 so that the address passed to the shell stays
    ' valid.
    Call Process.Start("http://selvitec.com/Product/Product_other/Mini%20Injector%20cleanner_V.htm")
  End Sub

  ' -------------------------------------------------------------------------------------------

  Private Sub PictureBox_ADV_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_ADV.MouseHover
    ' Large image and tooltip for this measurement product.
    PictureBox_ADV.Image = My.Resources.P_Tester_big
    ToolTip1.Show("P TESTER - Dụng cụ kiểm tra áp suất nén trong xi lanh động cơ & áp suất nhiên liệu", PictureBox_ADV)
  End Sub

  Private Sub PictureBox_ADV_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_ADV.MouseLeave
    PictureBox_ADV.Image = My.Resources.P_Tester
  End Sub

  Private Sub PictureBox_ADV_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_ADV.MouseClick
    ' The address is already percent-encoded and is passed through unchanged.
    Call Process.Start("http://selvitec.com/Product/Product_measurement/CFP%20Test_V.htm")
  End Sub

  ' ******************************************************************************

  Private Sub PictureBox_PIAGIOO_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_PIAGIOO.MouseHover
    ' The image pair for this picture carries a V2 suffix. Keep the big and small versions in step
    ' if either is replaced.
    PictureBox_PIAGIOO.Image = My.Resources.FiOP_bigV2
    ToolTip1.Show("FI-OPTIMIZER - Phụ kiện tối ưu hệ thống PGM-FI", PictureBox_PIAGIOO)
  End Sub

  Private Sub PictureBox_PIAGIOO_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_PIAGIOO.MouseLeave
    PictureBox_PIAGIOO.Image = My.Resources.FiOP_smallV2
  End Sub

  Private Sub PictureBox_PIAGIOO_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_PIAGIOO.MouseClick
    ' Opens the product page in the default browser.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/FI_OPTIMIZER_V.htm")
  End Sub

  ' -------------------------------------------------------------------------------------------

  Private Sub PictureBox_Xucruakim_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Xucruakim.MouseHover
    ' Hover pattern for this picture: large image plus tooltip.
    PictureBox_Xucruakim.Image = My.Resources.XUCRUAKIMPHUN_big
    ToolTip1.Show("INJECTOR CLEANER - Thiết bị làm sạch & kiểm tra kim phun nhiên liệu", PictureBox_Xucruakim)
  End Sub

  Private Sub PictureBox_Xucruakim_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Xucruakim.MouseLeave
    PictureBox_Xucruakim.Image = My.Resources.XUCRUAKIMPHUN_small
  End Sub

  Private Sub PictureBox_Xucruakim_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Xucruakim.MouseClick
    ' The encoded space in the page name must stay encoded.
    Call Process.Start("http://selvitec.com/Product/Product_other/Injector%20cleanner_V.htm")
  End Sub

  ' *********************************************************************************

  Private Sub PictureBox_Carmeter_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Carmeter.MouseHover
    ' Large image shown while the cursor is over the picture.
    PictureBox_Carmeter.Image = My.Resources.CARMETER_big
    ToolTip1.Show("CAR METER - Đồng hồ đo điện cho ô tô, xe máy", PictureBox_Carmeter)
  End Sub

  Private Sub PictureBox_Carmeter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Carmeter.MouseLeave
    PictureBox_Carmeter.Image = My.Resources.CARMETER
  End Sub

  Private Sub PictureBox_Carmeter_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Carmeter.MouseClick
    ' Opens the page for this measurement product.
    Call Process.Start("http://selvitec.com/Product/Product_measurement/Car_meter.htm")
  End Sub

  ' **********************************************************************************

  Private Sub PictureBox_AutoScope_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_AutoScope.MouseHover
    ' The hover image comes from a _big resource, and MouseLeave uses the matching _small one.
    PictureBox_AutoScope.Image = My.Resources.Autoscope_big
    ToolTip1.Show("AUTO SCOPE - Công cụ đo xung điện cho ô tô, xe máy", PictureBox_AutoScope)
  End Sub

  Private Sub PictureBox_AutoScope_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_AutoScope.MouseLeave
    PictureBox_AutoScope.Image = My.Resources.Autoscope_small
  End Sub

  Private Sub PictureBox_AutoScope_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_AutoScope.MouseClick
    ' Opens the page for this measurement product.
    Call Process.Start("http://selvitec.com/Product/Product_measurement/Auto_Scope.htm")
  End Sub

  ' ******************************************************

  Private Sub PictureBox_Human_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Human.MouseHover
    ' This picture has no image swap. Hovering only explains that a click checks for a newer price
    ' list.
    ToolTip1.Show("Click để cập nhật phiên bản báo giá ORDER FORM mới nhất", PictureBox_Human)
  End Sub

  Private Sub PictureBox_Human_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Human.MouseClick
    ' Timer1 is stopped while the check and its dialogs run. Every path out of this handler turns
    ' it back on, including the path with no connection.
    Timer1.Enabled = False
    ' The version check runs only if check_internet reports a connection. Otherwise nothing is
    ' shown and only the timer is restored.
    If check_internet() Then
      ' A True result from check_version leads to the update prompt. False leads to the up-to-date
      ' message. server_date supplies the date shown in either message.
      If check_version() Then
        Dim MsgTitle As String = "ORDER FORM LIVE UPDATE"
        Dim MsgText As String = "Hiện tại, đã có bản cập nhật báo giá mới và các sản phẩm vào ngày: " & server_date & vbCrLf & _
                                "Vui lòng nhấp vào nút OK để cập nhật ngay bây giờ."
        ' The box has only an OK button, so the prompt acts as a notice before the update form
        ' opens.
        Dim MsgResult As MsgBoxResult = MsgBox(MsgText, MsgBoxStyle.OkOnly, MsgTitle)
        If MsgResult = MsgBoxResult.Ok Then
          ' The order form is hidden rather than closed, so its FormClosing and FormClosed
          ' handlers do not run when the Vietnamese update form takes over.
          Me.Hide()
          FrmUpdate.Show()
        Else
          Timer1.Enabled = True
          Exit Sub
        End If
      Else
        ' The message shows server_date as the date of the current price list.
        MsgBox("Bạn đang sử dụng báo giá mới nhất từ SELVITEC cập nhật ngày: " & server_date, MsgBoxStyle.OkOnly, "ORDER FORM LIVE UPDATE")
        Timer1.Enabled = True
      End If
    End If
    Timer1.Enabled = True
  End Sub

  Private Sub PictureBox31_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.MouseHover
    ' The English-language picture set starts here, using resources with an E suffix.
    PictureBox31.Image = My.Resources.Motoscan_bigE
    ToolTip1.Show("MOTOSCAN - SCANNER FOR MOTORCYCLES", PictureBox31)
  End Sub

  Private Sub PictureBox31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.MouseLeave
    PictureBox31.Image = My.Resources.Motoscan_smallE
  End Sub

  Private Sub PictureBox31_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox31.MouseClick
    ' Opens the English-language page for this product.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/Moto_Scan_E.htm")
  End Sub

  ' -------------------------------------------------------------------------------------------

  Private Sub PictureBox40_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.MouseHover
    ' Same hover pattern, with an English tooltip.
    PictureBox40.Image = My.Resources.GITScan_big
    ToolTip1.Show("GIT SCAN - PROFESSIONAL SCANNER FOR CARS AND TRUCKS", PictureBox40)
  End Sub

  Private Sub PictureBox40_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.MouseLeave
    PictureBox40.Image = My.Resources.GITScan_small
  End Sub

  Private Sub PictureBox40_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseClick
    ' Opens the English page for this scanner.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/git_Scanner_E.htm")
  End Sub

  Private Sub PictureBox38_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.MouseHover
    ' Large image and English tooltip for this picture.
    PictureBox38.Image = My.Resources.MOTOSCAN2_big
    ToolTip1.Show("MOTORSCAN PRO - PROFESSIONAL SCANNER FOR MOTORCYCLES", PictureBox38)
  End Sub

  Private Sub PictureBox38_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.MouseLeave
    PictureBox38.Image = My.Resources.MOTOSCAN2_small
  End Sub

  Private Sub PictureBox38_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox38.MouseClick
    ' Opens the English page for this product.
    Call Process.Start("http://selvitec.com/Product/Product_motobike/MotorScanPro_6050_E.htm")
  End Sub

  Private Sub PictureBox32_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseHover
    ' The tooltip is only the product title, with no description.
    PictureBox32.Image = My.Resources.KeyProgrammer_big
    ToolTip1.Show("KEY PROGRAMMER", PictureBox32)
  End Sub

  Private Sub PictureBox32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseLeave
    PictureBox32.Image = My.Resources.KeyProgrammer
  End Sub

  Private Sub PictureBox32_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox32.MouseClick
    ' This page sits directly under the Product folder, not in a category subfolder like the
    ' others.
    Call Process.Start("http://selvitec.com/Product/Giai%20ma%20chia%20khoa_E.htm")
  End Sub

  ' -------------------------------------------------------------------------------------------

  Private Sub PictureBox33_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseHover
    ' Large image and a short title tooltip.
    PictureBox33.Image = My.Resources.GITSCAN2_big
    ToolTip1.Show("GIT SCAN II", PictureBox33)
  End Sub

  Private Sub PictureBox33_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseLeave
    PictureBox33.Image = My.Resources.GITSCAN2
  End Sub

  Private Sub PictureBox33_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox33.MouseClick
    ' This address ends in _V rather than _E, unlike most of the other PictureBox-numbered pages.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/GITSCAN2_V.htm")
  End Sub

  ' *********************************************************************

  Private Sub PictureBox39_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.MouseHover
    ' Uses the same images as PictureBox_CarPro.
    PictureBox39.Image = My.Resources.DIGITOOLBASIC_big
    ToolTip1.Show("DIGITOOL - BASIC", PictureBox39)
  End Sub

  Private Sub PictureBox39_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.MouseLeave
    PictureBox39.Image = My.Resources.DIGITOOLBASIC
  End Sub

  Private Sub PictureBox39_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseClick
    ' Opens the _E variant of the page that PictureBox_CarPro opens.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/Digi_tool_basic_E.htm")
  End Sub

  ' ******************************************************

  Private Sub PictureBox36_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.MouseHover
    ' The tooltip is in Vietnamese, although most PictureBox-numbered tooltips are in English.
    PictureBox36.Image = My.Resources.GSCANPRO_big
    ToolTip1.Show("MAXISYS PRO - Thiết bị phân tích dữ liệu và lập trình hệ thống điện tử ô tô", PictureBox36)
  End Sub

  Private Sub PictureBox36_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.MouseLeave
    PictureBox36.Image = My.Resources.GSCANPRO_small
  End Sub

  Private Sub PictureBox36_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox36.MouseClick
    ' Opens the page for this diagnostic product.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/G_ScannerPro.htm")
  End Sub

  ' *****************************************************************

  Private Sub PictureBox34_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.MouseHover
    ' Large image and English tooltip for this training product.
    PictureBox34.Image = My.Resources.steering_big
    ToolTip1.Show("ELECTRONIC STEERING SYSTEM FOR TRAINING", PictureBox34)
  End Sub

  Private Sub PictureBox34_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.MouseLeave
    PictureBox34.Image = My.Resources.steering_small
  End Sub

  Private Sub PictureBox34_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox34.MouseClick
    ' Opens the training-equipment page.
    Call Process.Start("http://selvitec.com/Product/Product_training/EPS_E.htm")
  End Sub

  Private Sub PictureBox35_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox35.MouseClick
    ' The Handles clause wires each handler, so declaring the click before the hover handler has
    ' no effect on behaviour.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/EFI%20Scan_E.htm")
  End Sub

  '------------------------------------------------------------------
  Private Sub PictureBox35_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.MouseHover
    ' Large image and an English tooltip naming the supported vehicle makes.
    PictureBox35.Image = My.Resources.EFI_SCAN_big
    ToolTip1.Show("EFI SCAN 1.5+ - DIAGNOSTIC SCANNER FOR ALL KIND OF TOYOTA , LEXUS, SCION VEHICLES", PictureBox35)
  End Sub

  Private Sub PictureBox35_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.MouseLeave
    ' Restores the small image.
    PictureBox35.Image = My.Resources.EFI_SCAN_small
  End Sub

  '------------------------------------------------------------------

  Private Sub PictureBox41_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox41.MouseClick
    ' Opens the English training page. PictureBox_KeyProgrammer opens a different training page.
    Call Process.Start("http://selvitec.com/Training_Help/Training_E.htm")
  End Sub

  Private Sub PictureBox41_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseHover
    ' Same images as PictureBox_KeyProgrammer, with an English tooltip.
    PictureBox41.Image = My.Resources.LOPHOC_big
    ToolTip1.Show("AUTOMOTIVE TRAINING COURSE", PictureBox41)
  End Sub

  Private Sub PictureBox41_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseLeave
    ' Restores the shared small image.
    PictureBox41.Image = My.Resources.LOPHOC
  End Sub

  '------------------------------------------------------------------

  Private Sub PictureBox37_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox37.MouseClick
    ' Opens the page for this software product.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/DTD%20Code_E.htm")
  End Sub

  Private Sub PictureBox37_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.MouseHover
    ' Large image and tooltip for the fault-code software.
    PictureBox37.Image = My.Resources.DTDCODE_big
    ToolTip1.Show("DTD CODE - PROFESSIONAL SOFTWARE LOOK UP FAULT CODE", PictureBox37)
  End Sub

  Private Sub PictureBox37_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.MouseLeave
    ' Restores the small image.
    PictureBox37.Image = My.Resources.DTDCODE_small
  End Sub

  '------------------------------------------------------------------

  Private Sub PictureBox42_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseClick
    ' Opens the page for this scanner.
    Call Process.Start("http://selvitec.com/Product/Product_diagnostic/MD_SCANNER_E.htm")
  End Sub

  Private Sub PictureBox42_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseHover
    ' Large image and English tooltip.
    PictureBox42.Image = My.Resources.MD_SCANNER_big
    ToolTip1.Show("MD SCANNER - MULTI - DIAGNOSTIC SCANNER", PictureBox42)
  End Sub

  Private Sub PictureBox42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseLeave
    ' Restores the small image.
    PictureBox42.Image = My.Resources.MD_SCANNER_small
  End Sub

  '------------------------------------------------------------------
  Private Sub PictureBox14_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseClick
    ' English counterpart of the PictureBox_Human handler. It follows the same steps but shows
    ' English messages and opens FrmUpdate_E.
    Timer1.Enabled = False
    If check_internet() Then
      If check_version() Then
        Dim MsgTitle As String = "ORDER FORM LIVE UPDATE"
        ' Unlike the up-to-date message further down, this message includes server_date.
        Dim MsgText As String = "Present, there is new update version for price and products on: " & server_date & vbCrLf _
                    & "Please click OK button to update it now. Thanks!"
        Dim MsgResult As MsgBoxResult = MsgBox(MsgText, MsgBoxStyle.OkOnly, MsgTitle)
        If MsgResult = MsgBoxResult.Ok Then
          Me.Hide()
          ' The order form is hidden rather than closed, so the English update form takes over
          ' without running the close handlers.
          FrmUpdate_E.Show()
        Else
          Timer1.Enabled = True
          Exit Sub
        End If
      Else
        ' The up-to-date message does not include server_date, unlike the Vietnamese version.
        MsgBox("Your version of ORDER FORM is up to date. There is no new version of ORDER FORM", MsgBoxStyle.OkOnly, "ORDER FORM Live Update")
        Timer1.Enabled = True
      End If
    End If
    Timer1.Enabled = True
  End Sub

  ' -------------------------------------------------------------------------------------------

  Private Sub PictureBox14_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseHover
    ' Hover only shows a tooltip. This picture keeps its image.
    ToolTip1.Show("Click here to get the latest version of ORDER FORM", PictureBox14)
  End Sub

  Private Sub OptWU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptWU.Click
    ' group_ship_click runs before the buttons are toggled, so whatever it sets up is in place
    ' first.
    group_ship_click()
    If OptWU.Checked Then
      ' Western Union and bank transfer both disable the PayPal button and enable ButtonWU.
      ButtonPaypal.Enabled = False
      ButtonWU.Enabled = True
    End If
  End Sub

  Private Sub OptBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptBank.Click
    ' Bank transfer reuses ButtonWU as its payment action.
    group_ship_click()
    If OptBank.Checked Then
      ButtonPaypal.Enabled = False
      ButtonWU.Enabled = True
    End If
  End Sub

  Private Sub OptCash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptCash.Click
    group_ship_click()
    If OptCash.Checked Then
      ' Cash disables both online payment buttons, which leaves no payment button active.
      ButtonPaypal.Enabled = False
      ButtonWU.Enabled = False
    End If
  End Sub

  '==========================================================================================================================
  ' SUB KẾT THÚC CHƯƠNG TRÌNH
  '==========================================================================================================================

  Private Sub FrmOrder1002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    ' Runs after FormClosing has let the close go ahead. Any error while saving is swallowed so
    ' that shutdown always continues.
    Try
      save_infomation()
    Catch ex As Exception
    End Try
    ' Application.Exit ends the message loop and closes every open form, not just this one.
    Application.Exit()
  End Sub

  Private Sub FrmOrder1002_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    ' The timer is stopped so it cannot fire during the prompt or the email step.
    Timer1.Enabled = False
    ' Restores the window from minimised or maximised before the dialogs appear.
    Me.WindowState = FormWindowState.Normal
    ' The prompt appears only when there is a name, a first item, and either a phone number or an
    ' email. Example: name "A", phone empty, email "x", item "Z" matches the second group. With no
    ' name or no item, the form just hides and closes.
    If ((txtname.Text <> "" And txtphone.Text <> "" And TextBoxItem1.Text <> "") Or (txtname.Text <> "" And txtemail.Text <> "" And TextBoxItem1.Text <> "")) Then
      ' If neither language option is checked, confirmation keeps its default value, which is not
      ' No, so the close goes ahead.
      Dim confirmation As MsgBoxResult
      Try
        ' Returns to the first tab and resets the highlight colours so the form is in its plain
        ' state before the prompt.
        TabControl1.SelectTab(0)
        ListFunction.BackColor = Color.White
        ListItems.BackColor = Color.White
        GroupPayment.BackColor = Color.White
        GroupShip.BackColor = Color.White
        txtnotes.BackColor = Color.White
        TextBoxItem1.BackColor = Color.Bisque
        TextBoxItem2.BackColor = Color.Bisque
        TextBoxItem3.BackColor = Color.Bisque
        txtname.BackColor = Color.White
        ButtonEmail.BackColor = Color.Transparent
        Lbl_VAT.Visible = True
        lblform.Visible = True
        If opt_english.Checked Then
          confirmation = MsgBox("Are you sure you want to quit ORDER FORM?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SELVITEC ORDER FORM")
        ElseIf opt_vietnam.Checked Then
          confirmation = MsgBox("Bạn có chắc chắn muốn thoát ORDER FORM không?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SELVITEC ORDER FORM")
        End If
        If confirmation = MsgBoxResult.No Then
          ' Cancelling stops the close, and the early exit also skips the email step and Me.Hide.
          e.Cancel = True
          Exit Sub
        End If
      Catch ex As Exception

      End Try

      ' The one-second pause and DoEvents let pending window messages, such as the repaint after
      ' the dialog, be processed before the email step runs.
      Threading.Thread.Sleep(1000)
      Application.DoEvents()
      Try
        ' EMAIL_SENT keeps doMenuEmail from sending the same order a second time. Any error from
        ' sending is swallowed so closing can continue.
        If EMAIL_SENT = False Then
          doMenuEmail()
        End If
      Catch ex As Exception

      End Try

    End If
    ' The form is hidden before it closes, whether or not the prompt was shown.
    Me.Hide()
  End Sub

  '------------------------------------------------------------------

  Private Sub ButtonDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDocuments.Click
    ' REQUET_STEP is set to 2 before the list is rebuilt, for code that reads it elsewhere.
    REQUET_STEP = 2
    TabControl2.SelectTab(0)
    ' The current selection is cleared before the document items are loaded, so the list does not
    ' mix documents with the previous category.
    Call CLEAR_ALL()
    Call LOAD_DOCUMENTS_ITEMS()
    Call showFullScreen()

    ' Every category button is reset to transparent, including ButtonDocuments itself.
    ButtonAllProducts.BackColor = Color.Transparent
    ButtonAuto.BackColor = Color.Transparent
    ButtonMoto.BackColor = Color.Transparent
    ButtonTraining.BackColor = Color.Transparent
    ButtonChecking.BackColor = Color.Transparent
    ButtonDocuments.BackColor = Color.Transparent
    ButtonTraining1.BackColor = Color.Transparent

    ListFunction.BackColor = Color.White
    ' ListItems is highlighted light blue and the quantity boxes are tinted bisque.
    ListItems.BackColor = Color.LightBlue
    GroupPayment.BackColor = Color.Transparent
    GroupShip.BackColor = Color.Transparent
    TxtQty1.BackColor = Color.Bisque
    TxtQty2.BackColor = Color.Bisque
    TxtQty3.BackColor = Color.Bisque
    txtnotes.BackColor = Color.White

    ' The confirm and action controls get plain backgrounds.
    CheckConfirm.BackColor = Color.Transparent
    ButtonPaypal.BackColor = Color.Transparent
    ButtonWU.BackColor = Color.Transparent
    ButtonEmail.BackColor = Color.Transparent
    ButtonClear.BackColor = Color.Transparent

  End Sub

  Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    ' The logo, Label4 and Lblbanner all open the same home page.
    Call Process.Start("http://www.selvitec.com/")
  End Sub

  Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
    Call Process.Start("http://www.selvitec.com/")
  End Sub

  Private Sub Lblbanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lblbanner.Click
    Call Process.Start("http://www.selvitec.com/")
  End Sub

  Private Sub lblupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblupdate.Click

  End Sub
End Class
