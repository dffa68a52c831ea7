' Keeps an order form's figures consistent and prepares the form to be sent by email. Picking an
' item looks up its rate and unit weight. Each later step then runs from the TextChanged event of
' the control the previous step wrote to: rate and quantity give a line amount, the three amounts
' give the subtotal, and subtotal, shipping and payment fee give the total. SHOW_ALL rebuilds the
' total weight from PRO_WEIGH and the quantities, then the shipping fee. For email, the form is
' recoloured and captured from the screen to a JPEG in the temporary folder, then hidden behind a
' wait window while EmailSend runs, but only while EMAIL_SENT is false.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Threading.Thread
Imports System.Math
Imports System.Management
Imports PCInformation
Partial Public Class FrmOrder1002

    ''' <summary>
    ''' Looks up the first item line. The key is the first 8 characters with "-" turned into spaces
    ''' and trimmed, so "XY-12345 widget" gives "XY 12345". The rate goes to TxtRate1 and the unit
    ''' weight to PRO_WEIGH(0), which SHOW_ALL multiplies by the quantity.
    ''' </summary>
    Private Sub ITEM1()
        Dim Combo_name As String = Trim(Replace(Strings.Left(TextBoxItem1.Text, 8), "-", " "))
        TxtRate1.Text = Val(GET_PRICE(Combo_name))
        PRO_WEIGH(0) = Val(GET_WEIGH(Combo_name))
        Call SHOW_ALL()
    End Sub

    ''' <summary>
    ''' Same as ITEM1 for the second line, filling TxtRate2 and PRO_WEIGH(1).
    ''' </summary>
    Private Sub ITEM2()
        Dim Combo_name As String = Trim(Replace(Strings.Left(TextBoxItem2.Text, 8), "-", " "))
        TxtRate2.Text = Val(GET_PRICE(Combo_name))
        PRO_WEIGH(1) = Val(GET_WEIGH(Combo_name))
        Call SHOW_ALL()
    End Sub

    ''' <summary>
    ''' Same as ITEM1 for the third line, filling TxtRate3 and PRO_WEIGH(2).
    ''' </summary>
    Private Sub ITEM3()
        Dim Combo_name As String = Trim(Replace(Strings.Left(TextBoxItem3.Text, 8), "-", " "))
        TxtRate3.Text = Val(GET_PRICE(Combo_name))
        PRO_WEIGH(2) = Val(GET_WEIGH(Combo_name))
        Call SHOW_ALL()
    End Sub

    ''' <summary>
    ''' Runs when either the rate or the quantity changes. Val reads a blank box as 0 and "3 pcs" as
    ''' 3, so rate 12.5 with quantity "3 pcs" gives 37.5. Writing the amount fires
    ''' TxtAmount1_TextChanged, which updates the subtotal.
    ''' </summary>
    Private Sub TxtRate1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRate1.TextChanged, TxtQty1.TextChanged
        TxtAmount1.Text = Val(TxtRate1.Text) * Val(TxtQty1.Text)
        Call SHOW_ALL()
    End Sub
    Private Sub TxtRate2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRate2.TextChanged, TxtQty2.TextChanged
        TxtAmount2.Text = Val(TxtRate2.Text) * Val(TxtQty2.Text)
        Call SHOW_ALL()
    End Sub
    Private Sub TxtRate3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRate3.TextChanged, TxtQty3.TextChanged
        TxtAmount3.Text = Val(TxtRate3.Text) * Val(TxtQty3.Text)
        Call SHOW_ALL()
    End Sub

    ''' <summary>
    ''' Recomputes the total whenever shipping, subtotal or the payment method changes. With PayPal,
    ''' a 5% fee on subtotal plus shipping goes into TxtBank, so 100 + 20 gives 6 and a total of
    ''' 126. A zero result formatted with "#.##" shows as an empty box, which Val reads back as 0.
    ''' </summary>
    Private Sub TxtShip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtShip.TextChanged, _
                                TxtSubtotal.TextChanged, OptPaypal.CheckedChanged, OptCash.CheckedChanged, OptBank.CheckedChanged, OptWU.CheckedChanged
        If OptPaypal.Checked = True Then
            TxtBank.Text = Format((Val(TxtSubtotal.Text) + Val(TxtShip.Text)) * 5 / 100, "##.##")
        Else
            TxtBank.Text = 0
        End If
        TxtTotal.Text = Format(Val(TxtSubtotal.Text) + Val(TxtShip.Text) + Val(TxtBank.Text), "#.##")
    End Sub


    ''' <summary>
    ''' A new weight or carrier recalculates the shipping fee, and writing TxtShip fires
    ''' TxtShip_TextChanged to refresh the total.
    ''' </summary>
    Private Sub TxtWeigh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtWeigh.TextChanged, OptEms.CheckedChanged, OptDhl.CheckedChanged, OptFedex.CheckedChanged, _
                             OptTnt.CheckedChanged, OptAramex.CheckedChanged, OptDpex.CheckedChanged
        TxtShip.Text = Val(TOTAL_SHIPPINGFEE())
        Call SHOW_ALL()
    End Sub
    ''' <summary>
    ''' Each hardware lookup has its own Try, so a failing one leaves its label unchanged without
    ''' stopping the rest. The last block shares one Try: if reading D:\ throws, the name, OS and
    ''' screen labels after it are skipped.
    ''' </summary>
    Private Sub Get_PC()
        Dim PCinfo As New PCInformation.PCInfomation
        Try
            LblHDDID.Text = PCInformation.HDDInfomation.GetHDDSeriNumber()
        Catch ex As Exception
        End Try
        Try
            LblECU.Text = PCinfo.GetProcessorId
        Catch ex As Exception
        End Try
        Try
            LblMainID.Text = PCinfo.GetMotherBoardID
        Catch ex As Exception
        End Try
        Try
            Label1.Text = PCinfo.GetVolumeSerialNumber("C:\")
            Label2.Text = PCinfo.GetVolumeSerialNumber("D:\")
            LblCompName.Text = My.Computer.Name
            lblwindow.Text = My.Computer.Info.OSFullName
            LblResoScreen_h.Text = My.Computer.Screen.WorkingArea.Height
            LblResoScreen_w.Text = My.Computer.Screen.WorkingArea.Width
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' CopyFromScreen copies pixels that are actually on screen. The form is therefore centred,
    ''' switched to the first tab and repainted with DoEvents before the copy.
    ''' </summary>
    Private Sub SAVE_FORM_TO_IMAGE()
        'Chup HINH
        Me.Left = CInt((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)
        Me.Top = CInt((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)
        Application.DoEvents()
        Dim g As Graphics = Nothing
        Dim sourcePoint As Point = Me.Bounds.Location
        ' The bitmap is 14 pixels narrower and 35 shorter than the window, and the copy starts 7
        ' pixels in and 30 down. An 800x600 window gives a 786x565 image.
        Dim target As New Bitmap((Me.Bounds.Width - 14), (Me.Bounds.Height - 35))
        TabControl1.SelectTab(0)
        Try
            ' The highlight colours are reset and then painted by DoEvents before capture, so the
            ' image shows the plain form.
            CLEAR_FORM_TO_SAVE()
            Application.DoEvents()
            g = Graphics.FromImage(target)
            g.CopyFromScreen(sourcePoint.X + 7, sourcePoint.Y + 30, 0, 0, target.Size)
            ' The file name is item code, customer name, ddMMyy date and the first four letters of
            ' the country, in the temporary folder. A character not allowed in file names becomes
            ' "_", so that the name stays one file in that folder.
            img_path = IO.Path.Combine(IO.Path.GetTempPath(), String.Join("_", (Strings.Left(TextBoxItem1.Text, 7) & "_" & txtname.Text & "_ORDERFORM_" & Format(Now.Date, "ddMMyy") & Trim(UCase(Strings.Left(CombCountries.Text, 4))) & ".jpg").Split(IO.Path.GetInvalidFileNameChars())))
            ' Any failure is swallowed, so img_path keeps whatever it held if the error came
            ' before the assignment above.
            target.Save(img_path, System.Drawing.Imaging.ImageFormat.Jpeg)

        Catch ex As Exception
        End Try
        If g IsNot Nothing Then g.Dispose()
        target.Dispose()
    End Sub
    ''' <summary>
    ''' Puts backgrounds back to their plain colours, hides the contact label and shows lblform, so
    ''' the captured image has no highlighting.
    ''' </summary>
    Private Sub CLEAR_FORM_TO_SAVE()
        LabelContact.Visible = False
        lblform.Visible = True

        ButtonAllProducts.BackColor = Color.Transparent
        ButtonAuto.BackColor = Color.Transparent
        ButtonMoto.BackColor = Color.Transparent
        ButtonTraining.BackColor = Color.Transparent
        ButtonChecking.BackColor = Color.Transparent
        ButtonDocuments.BackColor = Color.Transparent
        ButtonTraining1.BackColor = Color.Transparent
        '----------------------- AN FORM ----------------

        ListFunction.BackColor = Color.White
        ListItems.BackColor = Color.White

        GroupPayment.BackColor = Color.Transparent
        GroupShip.BackColor = Color.Transparent

        TxtQty1.BackColor = Color.Bisque
        TxtQty2.BackColor = Color.Bisque
        TxtQty3.BackColor = Color.Bisque
        txtcompany.BackColor = Color.White
        txtnotes.BackColor = Color.White
        CheckConfirm.BackColor = Color.White
        '-------------------Moi them-------------------
        ButtonPaypal.BackColor = Color.Transparent
        ButtonWU.BackColor = Color.Transparent
        ButtonEmail.BackColor = Color.Transparent
        ButtonClear.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Runs after every item or quantity change.
    ''' </summary>
    Public Sub SHOW_ALL()
        '----------------- SAME VIA -----------------------------
        Dim PRODUCT_EMAIL As Boolean
        ' The first 7 characters are trimmed and then compared with 6-character codes. A match
        ' needs a space or nothing after the code: "ET1005 - x" matches, "ET10056" does not. Any
        ' of the three lines matching shows CheckViaemail.
        PRODUCT_EMAIL = Trim(Strings.Left(TextBoxItem1.Text, 7)) = "ET1005" Or Trim(Strings.Left(TextBoxItem1.Text, 7)) = "ET1006" Or Trim(Strings.Left(TextBoxItem1.Text, 7)) = "ET2031" Or Trim(Strings.Left(TextBoxItem1.Text, 7)) = "MT002A" Or _
                                                        Trim(Strings.Left(TextBoxItem1.Text, 7)) = "MT002B" Or Trim(Strings.Left(TextBoxItem1.Text, 7)) = "MT002C" Or Trim(Strings.Left(TextBoxItem1.Text, 7)) = "MT002D" Or _
                         Trim(Strings.Left(TextBoxItem2.Text, 7)) = "ET1005" Or Trim(Strings.Left(TextBoxItem2.Text, 7)) = "ET1006" Or Trim(Strings.Left(TextBoxItem2.Text, 7)) = "ET2031" Or Trim(Strings.Left(TextBoxItem2.Text, 7)) = "MT002A" Or _
                                                        Trim(Strings.Left(TextBoxItem2.Text, 7)) = "MT002B" Or Trim(Strings.Left(TextBoxItem2.Text, 7)) = "MT002C" Or Trim(Strings.Left(TextBoxItem2.Text, 7)) = "MT002D" Or _
                         Trim(Strings.Left(TextBoxItem3.Text, 7)) = "ET1005" Or Trim(Strings.Left(TextBoxItem3.Text, 7)) = "ET1006" Or Trim(Strings.Left(TextBoxItem3.Text, 7)) = "ET2031" Or Trim(Strings.Left(TextBoxItem3.Text, 7)) = "MT002A" Or _
                                                        Trim(Strings.Left(TextBoxItem3.Text, 7)) = "MT002B" Or Trim(Strings.Left(TextBoxItem3.Text, 7)) = "MT002C" Or Trim(Strings.Left(TextBoxItem3.Text, 7)) = "MT002D"
        If PRODUCT_EMAIL = True Then
            CheckViaemail.Visible = True
        Else
            CheckViaemail.Visible = False
        End If
        '--------------------------------- Ket thuc ------------------------------
        If Checkfreehand.Checked = False Then
            TxtWeigh.Text = Val(PRO_WEIGH(0)) * Val(TxtQty1.Text) + Val(PRO_WEIGH(1)) * Val(TxtQty2.Text) + Val(PRO_WEIGH(2)) * Val(TxtQty3.Text)
        End If
        TxtShip.Text = TOTAL_SHIPPINGFEE()
    End Sub


    Private Sub TextBoxItem1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxItem1.TextChanged
        Call ITEM1()
        Call SHOW_ALL()
    End Sub

    Private Sub TextBoxItem2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxItem2.TextChanged
        Call ITEM2()
        Call SHOW_ALL()
    End Sub
    Private Sub TextBoxItem3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxItem3.TextChanged
        Call ITEM3()
        Call SHOW_ALL()
    End Sub
    ''' <summary>
    ''' Freehand lets the user edit rates by hand; unchecking it makes the rate boxes read-only
    ''' again.
    ''' </summary>
    Private Sub Checkfreehand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checkfreehand.CheckedChanged
        If Checkfreehand.Checked = True Then
            TxtRate1.ReadOnly = False
            TxtRate2.ReadOnly = False
            TxtRate3.ReadOnly = False
        ElseIf Checkfreehand.Checked = False Then
            TxtRate1.ReadOnly = True
            TxtRate2.ReadOnly = True
            TxtRate3.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' All three amount handlers total every line, so a change to any one gives the same subtotal.
    ''' Writing TxtSubtotal then fires the total calculation.
    ''' </summary>
    Private Sub TxtAmount1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAmount1.TextChanged
        TxtSubtotal.Text = Format(Val(TxtAmount1.Text) + Val(TxtAmount2.Text) + Val(TxtAmount3.Text), "#.##")
    End Sub
    Private Sub TxtAmount2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAmount2.TextChanged
        TxtSubtotal.Text = Format(Val(TxtAmount1.Text) + Val(TxtAmount2.Text) + Val(TxtAmount3.Text), "#.##")
    End Sub
    Private Sub TxtAmount3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAmount3.TextChanged
        TxtSubtotal.Text = Format(Val(TxtAmount1.Text) + Val(TxtAmount2.Text) + Val(TxtAmount3.Text), "#.##")
    End Sub
    ''' <summary>
    ''' Changing the country recalculates shipping and rebuilds the form number and date in the
    ''' chosen language.
    ''' </summary>
    Private Sub CombCountries_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CombCountries.SelectedIndexChanged
        TxtShip.Text = TOTAL_SHIPPINGFEE()
        If opt_english.Checked = True Then
            ' The form number is the ddMMyy date plus the first four characters of the country in
            ' upper case, trimmed; the entries start with a space, so " Germany - G " adds "GER".
            LblLabordercode.Text = "Form No:  " & (Format(Now.Date, "ddMMyy")) & (Trim(UCase(Strings.Left(CombCountries.Text, 4))))
            LblTimes.Text = "Today: " & Format(Now.Date, "dd/MM/yyyy")
        Else
            LblLabordercode.Text = "Đơn hàng số:  " & (Format(Now.Date, "ddMMyy")) & (Trim(UCase(Strings.Left(CombCountries.Text, 4))))
            LblTimes.Text = "Hôm nay: " & Format(Now.Date, "dd/MM/yyyy")
        End If
    End Sub


    ''' <summary>
    ''' Highlights the item boxes and shows the VAT and form labels before sending.
    ''' </summary>
    Private Sub doMenuEmail()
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
        If Not EMAIL_SENT Then

            Try
                ' The capture has to happen before Me.Hide, since CopyFromScreen only sees the
                ' visible form.
                SAVE_FORM_TO_IMAGE()
            Catch ex As Exception
            End Try

            Me.Hide()
            If opt_english.Checked = True Then
                ' Image.FromFile throws if "Ontop_Image.jpg" is not beside the executable. If
                ' neither language option is checked, the wait window is shown without a new
                ' caption or image.
                FrmWait.PictureBox1.Image = Image.FromFile(IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "Ontop_Image.jpg"))
                FrmWait.Text = "Please wait...   "
            ElseIf opt_vietnam.Checked = True Then
                FrmWait.Text = "Bạn vui lòng đợi trong giây lát...  "
                FrmWait.PictureBox1.Image = Image.FromFile(IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "Ontop_Image.jpg"))
            End If
            FrmWait.Show()
            Application.DoEvents()
            Try
                ' Errors from EmailSend are rethrown to this method's caller, with the form
                ' already hidden and the wait window showing.
                EmailSend()
            Catch ex As Exception
                Throw
            End Try
        ElseIf EMAIL_SENT Then
            If opt_english.Checked = True Then
                MsgBox("Your email is only sent 1 times", vbOKOnly, "EMAIL")
            ElseIf opt_vietnam.Checked = True Then
                MsgBox("Bạn chỉ được gửi Email 1 lần", vbOKOnly, "EMAIL ")
            End If
        End If
    End Sub
End Class
