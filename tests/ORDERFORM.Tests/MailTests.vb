Imports System.IO
Imports ORDERFORM.My

Public Class MailTests
    ''' <summary>Checks a product in the list as a click does: checked, then selected.</summary>
    Friend Shared Sub Pick(ByVal form As FrmOrder1002, ByVal code As String)
        ' Finds the first list row whose trimmed text starts with the code followed by a space, so
        ' a code such as "ET1008" cannot match a longer one such as "ET1008A". First throws when
        ' no row matches, and that fails the calling test.
        Dim i = Enumerable.Range(0, form.ListItems.Items.Count).First(Function(n) CStr(form.ListItems.Items(n)).Trim().StartsWith(code & " "))
        ' The row is checked before it is selected, the order a mouse click on a checked list box
        ' produces.
        form.ListItems.SetItemChecked(i, True)
        form.ListItems.SelectedIndex = i
    End Sub

    ''' <summary>Fills an order as a customer does, up to the confirmation; English unless told.</summary>
    Friend Shared Function Order(ByVal email As String, Optional ByVal language As String = "E") As FrmOrder1002
        ' The first five customer lines stay empty, and the sixth carries the language letter. The
        ' new form reads this file while loading. The file is deleted right after, so forms made
        ' later do not inherit this language.
        File.WriteAllLines(Paths.Information, {"", "", "", "", "", language})
        Dim form = StartTests.NewForm()
        File.Delete(Paths.Information)
        Ui.Run(Sub()
                   form.txtname.Text = "John Smith"
                   form.txtphone.Text = "+49 30 1234567"
                   form.txtemail.Text = email
                   form.txtaddress.Text = "1 Main Street, Berlin"
                   form.ButtonAllProducts.PerformClick()
                   Pick(form, "ET1001")
                   Pick(form, "MS003")
                   form.OptPaypal.PerformClick()
                   ' FindStringExact needs the country entry with its padding spaces exactly as
                   ' listed.
                   form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(" Germany - F ")
                   form.OptDhl.PerformClick()
                   form.CheckConfirm.Checked = True
               End Sub)
        Return form
    End Function

    <Fact>
    Public Sub TheOrderIsMailedToTheSellerAndTheCustomerOnce()
        ' Empties the record of sent mail, so the counts below cover this test only.
        Mail.Clear()
        Dim form = Order("john@example.com")
        Ui.Run(Sub() form.ButtonEmail.PerformClick())
        Dim sent = Mail.Sent()
        Assert.Equal(2, sent.Count)
        ' The seller's mail is sent first, then the customer's.
        Dim seller = sent(0), customer = sent(1)
        Assert.Equal("orders@shop.example", seller.To)
        Assert.Equal("Mr. John Smith ordered product:  ET1001 - OBD-II SCANTOOL", seller.Subject)
        Assert.Contains(" - Code Line 6: 1280 -- ", seller.Text)
        ' 370 is the list prices of ET1001 (250) and MS003 (120) added together, as OrderTests
        ' shows.
        Assert.Contains(" - Sub Total(USD): 370 $", seller.Text)
        Assert.Contains(" - Weigh: 1350 gram", seller.Text)
        Assert.Contains(" - Shipping fee(USD): 168.54 $", seller.Text)
        ' PayPal adds 5 % of goods plus shipping: (370 + 168.54) × 1.05 = 565.467, shown as
        ' 565.47.
        Assert.Contains(" - Total Payment(USD): 565.47 $", seller.Text)
        Assert.Contains(" - Shipping: DHL", seller.Text)
        Dim picture = Assert.Single(seller.Attachments)
        ' A JPEG file begins with the bytes FF D8, so the seller's single attachment is a JPEG
        ' picture.
        Assert.Equal({&HFF, &HD8}, picture.Take(2).Select(Function(b) CInt(b)).ToArray())
        Assert.Equal("john@example.com", customer.To)
        Assert.Equal("SELVITEC THANK TO YOUR ORDERS", customer.Subject)
        ' The customer's copy has no computer information section, though it carries the same
        ' total.
        Assert.DoesNotContain("Computer Information", customer.Text)
        Assert.Contains(" - Total Payment(USD): 565.47 $", customer.Text)
        Assert.StartsWith("Your request order has sent", Ui.Run(Function() form.LabelContact.Text))

        ' A second click on an order already sent mails nothing new and shows the sent message
        ' again.
        Ui.Run(Sub() form.ButtonEmail.PerformClick())
        Assert.StartsWith("Your request order has sent", Ui.Shown.Last())
        Assert.Equal(2, Mail.Sent().Count)
    End Sub

    <Fact>
    Public Sub TheVietnameseOrderIsMailedInVietnamese()
        Mail.Clear()
        Dim form = Order("john@example.com", "V")
        Ui.Run(Sub() form.ButtonEmail.PerformClick())
        Dim sent = Mail.Sent()
        Assert.Equal(2, sent.Count)
        ' The Vietnamese subject is compared without any trailing whitespace.
        Assert.Equal("Mr. John Smith đặt hàng sản phẩm:  ET1001 - OBD-II SCANTOOL", sent(0).Subject.TrimEnd())
        ' The total appears in VND, with exactly the text the form shows in TxtTotal.
        Assert.Contains(" - Tổng cộng(VND): " & Ui.Run(Function() form.TxtTotal.Text) & " VND", sent(0).Text)
        Assert.Equal("SELVITEC Cảm ơn bạn đã đặt hàng", sent(1).Subject)
        Assert.StartsWith("Đơn hàng của bạn đã được gửi tới SelviTec thành công.", Ui.Run(Function() form.LabelContact.Text))
    End Sub

    <Fact>
    Public Sub AFailedSendIsShownAndCanBeTriedAgain()
        Mail.Clear()
        Dim form = Order("john@example.com")
        ' Appending to the served mail password makes the send fail. The Finally restores it, so
        ' the retry below and later tests can send.
        Dim served = Path.Combine(Paths.Served("www.selvitec.com"), "email_pass.txt")
        Dim password = File.ReadAllText(served)
        Dim shown = Ui.Shown.Count
        File.WriteAllText(served, password & "changed")
        Try
            Ui.Run(Sub() form.ButtonEmail.PerformClick())
        Finally
            File.WriteAllText(served, password)
        End Try
        Assert.Empty(Mail.Sent())
        ' Exactly one message box reports the failure. The wait form is hidden again, and the
        ' banner does not claim success.
        Assert.Equal(shown + 1, Ui.Shown.Count)
        Assert.False(Ui.Run(Function() MyProject.Forms.FrmWait.Visible))
        Assert.DoesNotContain("successfully", Ui.Run(Function() form.LabelContact.Text))

        ' With the password restored the same form sends both mails, so a failed send leaves the
        ' order ready to try again.
        Ui.Run(Sub() form.ButtonEmail.PerformClick())
        Assert.Equal(2, Mail.Sent().Count)
    End Sub

    <Fact>
    Public Sub AnAddressThatIsNoAddressOrANameThatIsNoFileNameStillSendsTheOrder()
        Mail.Clear()
        ' An email that is no address leaves only the seller's mail. A name with "/" in it still
        ' gets its picture attached.
        Dim form = Order("not an address")
        Ui.Run(Sub()
                   form.txtname.Text = "Smith/Jones"
                   form.ButtonEmail.PerformClick()
               End Sub)
        Dim seller = Assert.Single(Mail.Sent())
        Assert.Equal("orders@shop.example", seller.To)
        Assert.Single(seller.Attachments)
    End Sub

    <Fact>
    Public Sub ClosingAStartedOrderAsksThenSendsAndSaves()
        Mail.Clear()
        Dim form = Order("john@example.com")
        ' Answering No to the close question keeps the form open and sends nothing.
        Ui.Answer(DialogResult.No)
        Ui.Run(Sub() form.Close())
        Assert.True(Ui.Run(Function() form.Visible))
        Assert.Empty(Mail.Sent())

        ' Answering Yes sends both mails and saves the customer in six lines: name, company (never
        ' filled here, so empty), phone, email, address and language letter.
        Ui.Answer(DialogResult.Yes)
        Ui.Run(Sub() form.Close())
        Assert.Equal(2, Mail.Sent().Count)
        Assert.Equal({"John Smith", "", "+49 30 1234567", "john@example.com", "1 Main Street, Berlin", "E"}, File.ReadAllLines(Paths.Information))

        ' A fresh form with nothing picked closes without any question, yet it still saves the
        ' changed name as the file's first line.
        form = StartTests.NewForm()
        Dim asked = Ui.Shown.Count
        Ui.Run(Sub()
                   form.txtname.Text = "Jane Doe"
                   form.Close()
               End Sub)
        Assert.Equal(asked, Ui.Shown.Count)
        Assert.Equal("Jane Doe", File.ReadLines(Paths.Information).First())
        File.Delete(Paths.Information)
    End Sub
End Class
