' Builds an order from the form's controls and emails it, keeps the customer's contact details in
' a small text file between runs, and drives the step highlighting, a scrolling contact banner and
' a wider product view. EmailSend writes every text in the language picked by opt_english or
' opt_vietnam, sends a long message with an attached file to the seller and a shorter copy to the
' address the customer typed, then sets EMAIL_SENT, which CheckConfirm_CheckedChanged reads to
' keep the send button off. save_infomation and load_infomation share info_path and one fixed line
' layout. REQUET_STEP is set by the check-box handlers and read by Timer1_Tick, which also shares
' FrmWait.Timerwait with EmailSend.
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Net
Partial Public Class FrmOrder1002

    ''' <summary>
    ''' Sends the seller's mail first and the customer's second, so a customer copy is only
    ''' attempted once the seller already has the order. Every error other than a failed customer
    ''' copy reaches the caller, so the caller must catch it.
    ''' </summary>
    Private Sub EmailSend()
        ' An exception thrown by the connection check itself is swallowed by the empty Catch
        ' below, and sending then goes on as if the check had passed.
        Try
            'If the computer of user does not connect to the internet, then return and cancel
            If (CheckInternet.check_internet = False) Then

                ' The warning follows the language option. If neither option is checked, the Sub
                ' still leaves here, but without any message.
                If opt_english.Checked Then
                    MsgBox("ORDER FORM cannot connect to the internet. Please check!", MsgBoxStyle.OkOnly, "SELVITEC ORDER FORM")
                ElseIf opt_vietnam.Checked Then
                    MsgBox("Máy tính của bạn chưa có kết nối internet. Bạn vui lòng kiểm tra lại trước khi gửi yêu cầu đặt hàng!", MsgBoxStyle.OkOnly, "SELVITEC ORDER FORM")
                End If
                ' Leaving here happens before the attachment is created, so the Finally that
                ' disposes it at the end does not need to run.
                Exit Sub
            End If

        Catch ex As Exception

        End Try


        ' The attachment is opened from img_path before any text is built. If that file cannot be
        ' opened, the constructor throws outside every Try below, so no mail goes out and the
        ' error reaches the caller.
        Dim attachment As New System.Net.Mail.Attachment(img_path)
        Dim msgfrom As String = ""
        Dim msg As String = ""
        Dim subjeccfrom As String = ""
        Dim subjecctto As String = ""
        Dim payment As String = ""
        Dim shipment As String = ""
        ' TotalCurrency is filled only in the Vietnamese branch. The English bodies always print
        ' TxtTotal labelled as USD.
        Dim TotalCurrency As String = ""
        'Choose shipment
        If OptDpex.Checked Then
            shipment = "Dpex"
        ElseIf OptAramex.Checked Then
            shipment = "Aramex"
        ElseIf OptEms.Checked Then
            shipment = "EMS"
        ElseIf OptFedex.Checked Then
            shipment = "Fedex"
        ElseIf OptDhl.Checked Then
            shipment = "DHL"
        ElseIf OptTnt.Checked Then
            shipment = "TNT"
        End If

        ' Showing the wait cursor and then calling DoEvents lets queued window messages, such as
        ' repaints and timer ticks, run before the long string building and the blocking SMTP
        ' calls. The cursor is then set back at once.
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
        Windows.Forms.Cursor.Current = Cursors.Default


        ' If neither language option is checked, both branches are skipped. The subjects and
        ' bodies then stay empty and the mails still go out with no text, apart from the seller's
        ' attachment.
        If opt_english.Checked Then
            ' The payment label reads the options in this order. If none is checked, payment stays
            ' empty.
            If OptPaypal.Checked = True Then
                payment = "Paypal"
            ElseIf OptBank.Checked = True Then
                payment = "T/T Advance"
            ElseIf OptWU.Checked = True Then
                payment = "Western Union"
            ElseIf OptCash.Checked = True Then
                payment = "Cash"
            End If
            ' The seller's subject names only the first item, even when items 2 and 3 are also
            ' filled in.
            subjeccfrom = "Mr. " & txtname.Text & " ordered product: " & TextBoxItem1.Text
            subjecctto = "SELVITEC THANK TO YOUR ORDERS"
            ' The seller's body is the only one that carries the "Computer Information" block: the
            ' Windows label, the six code-line labels and the screen-size labels. All values are
            ' copied from label text exactly as it is currently shown.
            msgfrom = "AUTOMATIC ORDER FORM" & Chr(13) & Chr(10) & "===============================" & Chr(13) & Chr(10) & " - Full Name: " & txtname.Text & " --- Company: " & txtcompany.Text & " --- Phone No: " & txtphone.Text & Chr(13) & Chr(10) & _
                                                                            " - Email Add: " & txtemail.Text & " --- Shipping Add: " & txtaddress.Text & Chr(13) & Chr(10) & _
                                                                            " - Ship to Country: " & CombCountries.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Computer Information ==================================" & Chr(13) & Chr(10) & _
                                                                            " - Window System: " & lblwindow.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 1: " & LblCompName.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 2: " & LblECU.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 3: " & LblHDDID.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 4: " & LblMainID.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 5: " & Label1.Text & " -- " & Label2.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 6: " & LblResoScreen_w.Text & " -- " & LblResoScreen_h.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Request Items =========================================" & Chr(13) & Chr(10) & _
                                                                            " - 1: " & TextBoxItem1.Text & " - Rate: " & TxtRate1.Text & "$  - Q.ty: " & TxtQty1.Text & " - Amount: " & TxtAmount1.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 2: " & TextBoxItem2.Text & " - Rate: " & TxtRate2.Text & "$  - Q.ty: " & TxtQty2.Text & " - Amount: " & TxtAmount2.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 3: " & TextBoxItem3.Text & " - Rate: " & TxtRate3.Text & "$  - Q.ty: " & TxtQty3.Text & " - Amount: " & TxtAmount3.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - Sub Total(USD): " & TxtSubtotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Weigh: " & TxtWeigh.Text & " gram" & Chr(13) & Chr(10) & _
                                                                            " - Shipping fee(USD): " & TxtShip.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Bank fee(USD): " & TxtBank.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Total Payment(USD): " & TxtTotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Payment method: " & payment & Chr(13) & Chr(10) & _
                                                                            " - Shipping: " & shipment & Chr(13) & Chr(10) & _
                                                                            " - Other notes: " & txtnotes.Text & ""

            ' The customer's body repeats the contact and item lines of the seller's body, leaves
            ' out the computer block and adds two closing notes. A change to one item line
            ' therefore has to be made in both strings.
            msg = "SELVITEC THANK TO YOUR ORDERS" & Chr(13) & Chr(10) & "===============================" & Chr(13) & Chr(10) & " - Full Name: " & txtname.Text & " --- Company: " & txtcompany.Text & " --- Phone No: " & txtphone.Text & Chr(13) & Chr(10) & _
                                                                            " - Email Add: " & txtemail.Text & " --- Shipping Add: " & txtaddress.Text & Chr(13) & Chr(10) & _
                                                                            " - Ship to Country: " & CombCountries.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Request Items =========================================" & Chr(13) & Chr(10) & _
                                                                            " - 1: " & TextBoxItem1.Text & " - Rate: " & TxtRate1.Text & "$  - Q.ty: " & TxtQty1.Text & " - Amount: " & TxtAmount1.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 2: " & TextBoxItem2.Text & " - Rate: " & TxtRate2.Text & "$  - Q.ty: " & TxtQty2.Text & " - Amount: " & TxtAmount2.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 3: " & TextBoxItem3.Text & " - Rate: " & TxtRate3.Text & "$  - Q.ty: " & TxtQty3.Text & " - Amount: " & TxtAmount3.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - Sub Total(USD): " & TxtSubtotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Weigh: " & TxtWeigh.Text & " gram" & Chr(13) & Chr(10) & _
                                                                            " - Shipping fee(USD): " & TxtShip.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Bank fee(USD): " & TxtBank.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Total Payment(USD): " & TxtTotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Payment method: " & payment & Chr(13) & Chr(10) & _
                                                                            " - Shipping: " & shipment & Chr(13) & Chr(10) & _
                                                                            " - Other notes: " & txtnotes.Text & _
                                                                            Chr(13) & Chr(10) & "PLease wait for confirmation of the receipt of money and tracking number" & _
                                                                            Chr(13) & Chr(10) & "Notes: THIS IS AN AUTOMATIC EMAIL FOR CONFIRMING, YOU DO NOT NEED TO REPLY!!!"
            ' msgemail only holds a confirmation sentence here and is not used later in this Sub.
            msgemail = "Your request order has sent to orders@shop.example successfully, thank you very much!"
        ElseIf opt_vietnam.Checked Then
            ' Same order of options as the English branch, but the bank-transfer and cash labels
            ' are in Vietnamese.
            If OptPaypal.Checked = True Then
                payment = "Paypal"
            ElseIf OptBank.Checked = True Then
                payment = "Chuyển khoản"
            ElseIf OptWU.Checked = True Then
                payment = "Western Union"
            ElseIf OptCash.Checked = True Then
                payment = "Tiền mặt"
            End If

            ' Only the total line changes with the currency option. Example: with OptVND checked
            ' and TxtTotal "1500000", the line reads "Tổng cộng(VND): 1500000 VND". The subtotal
            ' and fee lines stay labelled USD either way. If neither currency is checked, the
            ' total line is blank.
            If OptUSD.Checked Then
                TotalCurrency = " - Tổng cộng(USD): " & TxtTotal.Text & " $"
            ElseIf OptVND.Checked Then
                TotalCurrency = " - Tổng cộng(VND): " & TxtTotal.Text & " VND"
            End If
            subjeccfrom = "Mr. " & txtname.Text & " đặt hàng sản phẩm: " & TextBoxItem1.Text
            subjecctto = "SELVITEC Cảm ơn bạn đã đặt hàng"

            ' Turning on Timerwait before DoEvents lets the wait form's timer run while this
            ' thread is busy. Timer1_Tick turns Timerwait off on each tick, so it is turned back
            ' on before each DoEvents in this Sub.
            Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
            System.Windows.Forms.Application.DoEvents()
            Windows.Forms.Cursor.Current = Cursors.Default


            ' This is the Vietnamese counterpart of the seller's English body, with the same
            ' fields in the same order. The only difference is that the total comes from
            ' TotalCurrency instead of a fixed USD line.
            msgfrom = "ĐƠN ĐẶT HÀNG TỰ ĐỘNG" & Chr(13) & Chr(10) & "===============================" & Chr(13) & Chr(10) & " - Khách hàng: " & txtname.Text & " --- Công ty: " & txtcompany.Text & " --- Số điện thoại: " & txtphone.Text & Chr(13) & Chr(10) & _
                                                                            " - Email     : " & txtemail.Text & " --- Địa chỉ: " & txtaddress.Text & Chr(13) & Chr(10) & _
                                                                            " - Chuyển hàng đến: " & CombCountries.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Thông tin hệ thống ========================================" & Chr(13) & Chr(10) & _
                                                                            " - Windows    : " & lblwindow.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 1: " & LblCompName.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 2: " & LblECU.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 3: " & LblHDDID.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 4: " & LblMainID.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 5: " & Label1.Text & " -- " & Label2.Text & Chr(13) & Chr(10) & _
                                                                            " - Code Line 6: " & LblResoScreen_w.Text & " -- " & LblResoScreen_h.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Sản phẩm đặt hàng =========================================" & Chr(13) & Chr(10) & _
                                                                            " - 1: " & TextBoxItem1.Text & " - Đơn Giá: " & TxtRate1.Text & "$  - Số lượng: " & TxtQty1.Text & " - Tổng: " & TxtAmount1.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 2: " & TextBoxItem2.Text & " - Đơn Giá: " & TxtRate2.Text & "$  - Số lượng: " & TxtQty2.Text & " - Tổng: " & TxtAmount2.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 3: " & TextBoxItem3.Text & " - Đơn Giá: " & TxtRate3.Text & "$  - Số lượng: " & TxtQty3.Text & " - Tổng: " & TxtAmount3.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - Tổng số(USD): " & TxtSubtotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Cân nặng: " & TxtWeigh.Text & " gram" & Chr(13) & Chr(10) & _
                                                                            " - Phí vận chuyển(USD): " & TxtShip.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Phí ngân hàng(USD): " & TxtBank.Text & " $" & Chr(13) & Chr(10) & _
                                                                            TotalCurrency & Chr(13) & Chr(10) & _
                                                                            " - Dịch vụ thanh toán: " & payment & Chr(13) & Chr(10) & _
                                                                            " - Dịch vụ vận chuyển: " & shipment & Chr(13) & Chr(10) & _
                                                                            " - Ghi chú: " & txtnotes.Text & ""

            ' This is the Vietnamese customer copy. As in English, it has no computer block, and
            ' it ends with the two notice lines.
            msg = "SELVITEC Cảm ơn bạn đã đặt hàng" & Chr(13) & Chr(10) & "===============================" & Chr(13) & Chr(10) & " - Khách hàng: " & txtname.Text & " --- Công ty: " & txtcompany.Text & " --- Số điện thoại: " & txtphone.Text & Chr(13) & Chr(10) & _
                                                                            " - Email : " & txtemail.Text & " --- Địa chỉ: " & txtaddress.Text & Chr(13) & Chr(10) & _
                                                                            " - Chuyển hàng đến: " & CombCountries.Text & Chr(13) & Chr(10) & _
                                                                            "======================= Sản phẩm đặt hàng =========================================" & Chr(13) & Chr(10) & _
                                                                            " - 1: " & TextBoxItem1.Text & " - Đơn Giá: " & TxtRate1.Text & "$  - Số lượng: " & TxtQty1.Text & " - Tổng: " & TxtAmount1.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 2: " & TextBoxItem2.Text & " - Đơn Giá: " & TxtRate2.Text & "$  - Số lượng: " & TxtQty2.Text & " - Tổng: " & TxtAmount2.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - 3: " & TextBoxItem3.Text & " - Đơn Giá: " & TxtRate3.Text & "$  - Số lượng: " & TxtQty3.Text & " - Tổng: " & TxtAmount3.Text & "$" & Chr(13) & Chr(10) & _
                                                                            " - Tổng số(USD): " & TxtSubtotal.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Cân nặng: " & TxtWeigh.Text & " gram" & Chr(13) & Chr(10) & _
                                                                            " - Phí vận chuyển(USD): " & TxtShip.Text & " $" & Chr(13) & Chr(10) & _
                                                                            " - Phí ngân hàng(USD): " & TxtBank.Text & " $" & Chr(13) & Chr(10) & _
                                                                            TotalCurrency & Chr(13) & Chr(10) & _
                                                                            " - Dịch vụ thanh toán: " & payment & Chr(13) & Chr(10) & _
                                                                            " - Dịch vụ vận chuyển: " & shipment & Chr(13) & Chr(10) & _
                                                                            " - Ghi chú: " & txtnotes.Text & _
                                                                            Chr(13) & Chr(10) & "Bạn vui lòng đợi xác nhận việc thanh toán và thông tin chuyển hàng trong Email kế tiếp" & _
                                                                            Chr(13) & Chr(10) & "Chú ý: Đây là Email tự động. Bạn không cần trả lời lại Email này"
            msgemail = "Đơn đặt hàng của bạn đã được gửi tới SelviTec thành công. Xin cảm ơn!"

        End If
        Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
        System.Windows.Forms.Application.DoEvents()
        Windows.Forms.Cursor.Current = Cursors.Default
        Try
            ' One client, set up once, is used for both messages. EnableSsl on port 587 makes
            ' SmtpClient upgrade the connection with STARTTLS before it logs in with the given
            ' credentials.
            Dim login As New System.Net.Mail.SmtpClient()
            Dim message As New System.Net.Mail.MailMessage
            login.EnableSsl = True
            login.UseDefaultCredentials = False
            ' The password comes from CheckVersion.email_pass. If that value is wrong, the first
            ' Send throws and the outer Catch marks the order as not sent.
            login.Credentials = New System.Net.NetworkCredential("noreply@shop.example", CheckVersion.email_pass)
            login.Port = 587
            login.Host = "smtp.gmail.com"

            'Send email for owner
            Try
                message = New System.Net.Mail.MailMessage
                Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
                System.Windows.Forms.Application.DoEvents()
                Windows.Forms.Cursor.Current = Cursors.Default
                ' Only the seller's message gets the attachment. Its single recipient is fixed,
                ' and its subject and body are the "from" strings built above.
                With message
                    .From = New System.Net.Mail.MailAddress("noreply@shop.example")
                    .To.Add("orders@shop.example")
                    .Subject = subjeccfrom
                    .IsBodyHtml = False
                    .Body = msgfrom
                    .Attachments.Add(attachment)
                End With
                Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
                System.Windows.Forms.Application.DoEvents()
                Windows.Forms.Cursor.Current = Cursors.Default
                login.Send(message)
            Catch ex As Exception
                ' Throw with no argument rethrows with the original stack trace, so this Catch
                ' passes every failure of the seller mail on to the outer Catch.
                Throw
            End Try

            'Send email for Customer
            Try
                message = New System.Net.Mail.MailMessage
                With message
                    .From = New System.Net.Mail.MailAddress("noreply@shop.example")
                    .To.Add(txtemail.Text)
                    .Subject = subjecctto
                    .IsBodyHtml = False
                    .Body = msg
                End With
                Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
                System.Windows.Forms.Application.DoEvents()
                Windows.Forms.Cursor.Current = Cursors.Default
                login.Send(message)
            Catch ex As Exception
                ' The retry rebuilds the message with the same sender, subject and body, but no To
                ' is added. Whatever this retry throws is discarded, so a failed customer copy
                ' never changes the outcome reported by this Sub.
                Try
                    message = New System.Net.Mail.MailMessage
                    With message
                        .From = New System.Net.Mail.MailAddress("noreply@shop.example")
                        .Subject = subjecctto
                        .IsBodyHtml = False
                        .Body = msg
                    End With
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor : FrmWait.Timerwait.Enabled = True
                    System.Windows.Forms.Application.DoEvents()
                    Windows.Forms.Cursor.Current = Cursors.Default
                    login.Send(message)
                Catch ex2 As Exception

                End Try
            End Try
            ' This is reached once the seller's mail has gone, whatever became of the customer's
            ' copy. A failed send to the seller goes to the Catch below, leaves EMAIL_SENT False and
            ' is handed on to the caller.
            FrmWait.Timerwait.Enabled = True
            System.Windows.Forms.Application.DoEvents()
            ' Set only after the seller's send has succeeded. CheckConfirm_CheckedChanged reads it
            ' to keep ButtonEmail disabled, so the same order is not sent twice.
            EMAIL_SENT = True
            ' The success text is placed in LabelContact, the label that Timer1_Tick slides back
            ' and forth. Its colours mark it as a completed state.
            If opt_vietnam.Checked Then
                LabelContact.Text = "Đơn hàng của bạn đã được gửi tới SelviTec thành công. Thông tin chi tiết vui lòng liên hệ phòng kinh doanh: 0123456789"
                LabelContact.BackColor = System.Drawing.Color.Peru
                LabelContact.ForeColor = System.Drawing.Color.White

            ElseIf opt_english.Checked Then
                LabelContact.Text = "Your request order has sent to orders@shop.example successfully, thank you very much! For more details, Please call us at phone number: +84 123456789"
                LabelContact.BackColor = System.Drawing.Color.Peru
                LabelContact.ForeColor = System.Drawing.Color.White
            End If
        Catch ex As Exception
            ' The flag is cleared before the rethrow, so a second try after a failure is not
            ' blocked by the CheckConfirm handler.
            EMAIL_SENT = False
            Throw
        Finally
            ' Runs on success and on failure alike, which releases the file handle opened for
            ' img_path.
            attachment.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Rewrites info_path from scratch: the name, company, phone, email and address lines, then a
    ''' language code "E" or "V". load_infomation reads the lines back by position, so adding or
    ''' reordering a line here means changing its line numbers too.
    ''' </summary>
    Private Sub save_infomation()
        ' Clearing first makes doWriteLine append to an empty file. Without it, a second save
        ' would leave the old lines in front and shift every position that load_infomation reads.
        Call doClearText(info_path)
        Call doWriteLine(info_path, txtname.Text)
        Call doWriteLine(info_path, txtcompany.Text)
        Call doWriteLine(info_path, txtphone.Text)
        Call doWriteLine(info_path, txtemail.Text)
        Call doWriteLine(info_path, txtaddress.Text)
        ' If no language option is checked, no code line is written. A later load then sees no "V"
        ' on the sixth line and falls back to English.
        If opt_english.Checked = True Then
            Call doWriteLine(info_path, "E")
        ElseIf opt_vietnam.Checked = True Then
            Call doWriteLine(info_path, "V")
        End If
    End Sub

    ''' <summary>
    ''' The reverse of save_infomation: the same path and line order back into the boxes, then the
    ''' language line. "V" checks opt_vietnam; "E", anything else or no file checks opt_english.
    ''' </summary>
    Private Sub load_infomation()
        If System.IO.File.Exists(info_path) Then
            ' Each field is read by its line number, starting at 1. The file is read once per
            ' field, which is six reads for each load.
            txtname.Text = ReadTextFile(info_path, 1)
            txtcompany.Text = ReadTextFile(info_path, 2)
            txtphone.Text = ReadTextFile(info_path, 3)
            txtemail.Text = ReadTextFile(info_path, 4)
            txtaddress.Text = ReadTextFile(info_path, 5)
            If ReadTextFile(info_path, 6) = "V" Then
                opt_vietnam.Checked = True
                ' Leaving here is what stops the English default below from overriding the
                ' Vietnamese choice.
                Exit Sub
            End If
        End If
        opt_english.Checked = True
    End Sub

    Private Sub CheckConfirm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckConfirm.CheckedChanged
        ' Checking the box moves the order to the confirm step: REQUET_STEP becomes 10, the first
        ' tab is shown, every product button loses its highlight and only ButtonEmail is coloured.
        ' Unchecking goes back to step 100 on the second tab.
        If CheckConfirm.Checked Then
            REQUET_STEP = 10
            TabControl1.SelectTab(0)
            ButtonEmail.Enabled = True
            ButtonAllProducts.BackColor = Color.Transparent
            ButtonAuto.BackColor = Color.Transparent
            ButtonMoto.BackColor = Color.Transparent
            ButtonTraining.BackColor = Color.Transparent
            ButtonChecking.BackColor = Color.Transparent
            ButtonDocuments.BackColor = Color.Transparent
            ButtonTraining1.BackColor = Color.Transparent

            ListFunction.BackColor = Color.White
            ListItems.BackColor = Color.White

            GroupPayment.BackColor = Color.Transparent
            GroupShip.BackColor = Color.Transparent
            TxtQty1.BackColor = Color.Bisque
            TxtQty2.BackColor = Color.Bisque
            TxtQty3.BackColor = Color.Bisque
            txtnotes.BackColor = Color.White
            CheckConfirm.BackColor = Color.Transparent

            ButtonPaypal.BackColor = Color.Transparent
            ButtonWU.BackColor = Color.Transparent
            ButtonEmail.BackColor = Color.LightBlue
            ButtonClear.BackColor = Color.Transparent

            txtnotes.Enabled = True
            lblnotes.Enabled = True

            ' Only the button for the chosen payment method is switched on. When OptPaypal is
            ' checked, ButtonWU keeps whatever state it had before, and the reverse holds for
            ' OptWU.
            If OptPaypal.Checked = True Then
                ButtonPaypal.Enabled = True
            ElseIf OptWU.Checked = True Then
                ButtonWU.Enabled = True
            Else
                ButtonPaypal.Enabled = False
                ButtonWU.Enabled = False
            End If
            ' Evaluated after ButtonEmail was enabled above, so once an order has been sent,
            ' rechecking the box leaves the send button off.
            If EMAIL_SENT = True Then ButtonEmail.Enabled = False


        Else
            ' The unchecked state highlights txtnotes and CheckConfirm in light blue, which points
            ' the user at them. All three send buttons are turned off, so nothing can be sent
            ' without confirming.
            REQUET_STEP = 100
            TabControl1.SelectTab(1)
            ButtonAllProducts.BackColor = Color.Transparent
            ButtonAuto.BackColor = Color.Transparent
            ButtonMoto.BackColor = Color.Transparent
            ButtonTraining.BackColor = Color.Transparent
            ButtonChecking.BackColor = Color.Transparent
            ButtonDocuments.BackColor = Color.Transparent
            ButtonTraining1.BackColor = Color.Transparent


            ListFunction.BackColor = Color.White
            ListItems.BackColor = Color.White

            GroupPayment.BackColor = Color.Transparent
            GroupShip.BackColor = Color.Transparent
            TxtQty1.BackColor = Color.Bisque
            TxtQty2.BackColor = Color.Bisque
            TxtQty3.BackColor = Color.Bisque
            txtnotes.BackColor = Color.LightBlue
            CheckConfirm.BackColor = Color.LightBlue

            ButtonPaypal.BackColor = Color.Transparent
            ButtonWU.BackColor = Color.Transparent
            ButtonEmail.BackColor = Color.Transparent
            ButtonClear.BackColor = Color.Transparent

            txtnotes.Enabled = True
            lblnotes.Enabled = True
            ButtonEmail.Enabled = False
            ButtonWU.Enabled = False
            ButtonPaypal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fires on both text and check changes of CheckViaemail. It sets REQUET_STEP to 8 before
    ''' calling ITEM1, ITEM2, ITEM3 and SHOW_ALL, so those calls already see the new step.
    ''' </summary>
    Private Sub CheckViaemail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckViaemail.TextChanged, CheckViaemail.CheckedChanged
        REQUET_STEP = 8
        ITEM1()
        ITEM2()
        ITEM3()
        SHOW_ALL()
    End Sub
    Private Sub MenuPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The guide shown follows the language option. If neither option is checked, msg1 stays 0,
    ''' which is not vbOK, so no browser is opened.
    ''' </summary>
    Private Sub doMenuPay()
        Dim msg1 As Integer
        If opt_english.Checked Then
            msg1 = MsgBox("PRE-GUIDE FOR PAYMENT VIA PAYPAL OR CREDIT CARDS:" & Chr(13) & Chr(10) & _
                          " - Enter name,  description and code of item ordered" & Chr(13) & Chr(10) & _
                          " - Enter total of payment on Item price box (total is included of item price + shipping)" & Chr(13) & Chr(10) & _
                          " - Click on update totals button below" & Chr(13) & Chr(10) & _
                          " - Log in your PayPal account" & Chr(13) & Chr(10) & _
                          " - Check all information and then click pay now button" & Chr(13) & Chr(10) & _
                          " - Click on 'OK' button below for next", MsgBoxStyle.OkCancel, "SelviTec information for payment")

        ElseIf opt_vietnam.Checked Then

            msg1 = MsgBox("CHÚ Ý: VUI LÒNG ĐỌC HƯỚNG DẪN NÀY TRƯỚC KHI THỰC HIỆN THANH TOÁN QUA PAYPAL HOẶC THẺ TÍN DỤNG" & Chr(13) & Chr(10) & _
                          " - Nhập tên, mô tả và mã của sản phẩm cần mua" & Chr(13) & Chr(10) & _
                          " - Nhập tổng số của số tiền sẽ thanh toán vào mục: 'Item price' (Tổng số đã bao gồm giá sản phẩm và phí vận chuyển)" & Chr(13) & Chr(10) & _
                          " - Click vào nút 'Update' phía dưới" & Chr(13) & Chr(10) & _
                          " - Đăng nhập vào tài khoản Paypal của bạn hoặc nhập thông tin Credit Cards" & Chr(13) & Chr(10) & _
                          " - Kiểm tra lại tất cả thông tin rồi click nút lệnh 'Pay Now' để hoàn tất việc thanh toán" & Chr(13) & Chr(10) & _
                          " - Nếu bạn đã rõ ràng thì Click nút lệnh 'OK' phía dưới để tiếp tục", MsgBoxStyle.OkCancel, "Hướng dẫn thanh toán của SelviTec")

        End If

        If msg1 = vbOK Then
            ' Process.Start with a web address opens it in the default browser. The item and
            ' amount fields are left empty in the query, so the customer types them on the payment
            ' page, as the guide text describes.
            System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=sales@shop.example&item_name=&item_number=&amount=&currency_code=USD")
        End If
    End Sub
    Private Sub MenuWesternUnion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowDialog blocks this form until the Western Union form is closed.
        FrmWU.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each tick does three things: it turns off FrmWait.Timerwait, moves LabelContact three
    ''' pixels, and toggles a blink state held in view.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        FrmWait.Timerwait.Enabled = False
        ' The label bounces between X 10 and X 210. Example: at X 212 scroll becomes -3 and the
        ' label moves to 209. It keeps moving left until X drops below 10, then scroll turns to
        ' +3. Between those limits, scroll keeps its last sign.
        If LabelContact.Location.X < 10 Then
            scroll = 3
        ElseIf LabelContact.Location.X > 210 Then
            scroll = -3
        End If
        LabelContact.Location = New Point(LabelContact.Location.X + scroll, LabelContact.Location.Y)

        ' The blink works by swapping the arrow "-------->" with a run of twelve spaces in lblform
        ' and Lbl_VAT. It only shows if those labels contain one of the two strings, and any other
        ' run of twelve spaces in them would also turn into an arrow.
        If view = True Then
            view = False
            lblform.Text = lblform.Text.Replace("-------->", "            ")
            Lbl_VAT.Text = Lbl_VAT.Text.Replace("-------->", "            ")
            ' Only step 0 has a flash here: all seven product buttons turn light blue on every
            ' other tick. Other steps are coloured by the check-box handlers instead.
            Select Case REQUET_STEP
                Case 0

                    ButtonAllProducts.BackColor = Color.LightBlue
                    ButtonAuto.BackColor = Color.LightBlue
                    ButtonMoto.BackColor = Color.LightBlue
                    ButtonTraining.BackColor = Color.LightBlue
                    ButtonChecking.BackColor = Color.LightBlue
                    ButtonDocuments.BackColor = Color.LightBlue
                    ButtonTraining1.BackColor = Color.LightBlue

            End Select


        Else
            If view = False Then
                view = True
                lblform.Text = lblform.Text.Replace("            ", "-------->")
                Lbl_VAT.Text = Lbl_VAT.Text.Replace("            ", "-------->")
                ' LabelContact is made visible on the ticks that draw the arrow, so it appears at
                ' the latest after two ticks.
                LabelContact.Visible = True
            End If

        End If


    End Sub
    ''' <summary>
    ''' Widens the product and function lists to fill the form and hides every order, payment,
    ''' shipping and note control, including CheckConfirm. The order part can therefore not be
    ''' confirmed while this view is shown.
    ''' </summary>
    Private Sub showFullScreen()
        GroupBoxProduct.Visible = True
        ' Each list is a few pixels smaller than its group box (420 by 560 against 415 by 540, and
        ' 311 by 560 against 304 by 540), so the list fits inside the box's border and caption.
        GroupBoxProduct.Width = 420
        GroupBoxProduct.Height = 560

        ListItems.Visible = True
        ListItems.Width = 415
        ListItems.Height = 540

        GroupBoxFunction.Visible = True
        GroupBoxFunction.Width = 311
        GroupBoxFunction.Height = 560

        ListFunction.Visible = True
        ListFunction.Width = 304
        ListFunction.Height = 540

        GroupItem.Visible = False
        GroupPayment.Visible = False
        GroupShip.Visible = False
        GroupBoxNote.Visible = False
        lblnotes.Visible = False
        lblform.Visible = False
        txtnotes.Visible = False
        Lbl_VAT.Visible = False
        CheckConfirm.Visible = False
    End Sub
End Class
