Imports System.Drawing
Imports ORDERFORM.My

''' <summary>One test for each order job, through the order form that is showing.</summary>
Public Class OrderTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so this picks up whichever order form is showing
    ''' at that moment, possibly one left by another test. Reset then brings it to a known state.
    ''' </summary>
    Private ReadOnly form As FrmOrder1002 = StartTests.Form()

    ''' <summary>English, the All products category, no free prices and the same country each time.</summary>
    Private Sub Reset()
        Ui.Run(Sub()
                   form.opt_english.Checked = True
                   form.Checkfreehand.Checked = False
                   form.ButtonAllProducts.PerformClick()
                   form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(" Germany - F ")
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLanguageSetsTextsListsAndCurrency()
        Reset()
        Ui.Run(Sub()
                   form.opt_vietnam.Checked = True
                   ' Switching to Vietnamese at once relabels the buttons, puts the served
                   ' Vietnamese hotline in the banner and moves the currency to VND, before any
                   ' category is clicked.
                   Assert.Equal("Tất cả sản phẩm", form.ButtonAllProducts.Text)
                   Assert.Equal(CheckVersion.Server_hotline_V, form.LabelContact.Text)
                   Assert.True(form.OptVND.Checked AndAlso Not form.OptUSD.Checked)
                   form.ButtonAllProducts.PerformClick()
                   ' The Vietnamese All products list holds 138 products, against 133 in English.
                   Assert.Equal(138, form.ListItems.Items.Count)
                   Assert.Equal("01 Đọc/xóa mã lỗi, khởi tạo ECU", form.ListFunction.Items(0))
                   form.opt_english.Checked = True
                   Assert.Equal("All Products", form.ButtonAllProducts.Text)
                   ' Returning to English switches the currency back to USD.
                   Assert.True(form.OptUSD.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachCategoryFillsItsLists()
        Reset()
        ' Each category button is clicked in turn, and the item and function list sizes are read
        ' right after as "items/functions".
        Dim filled = Ui.Run(Function() {form.ButtonAllProducts, form.ButtonAuto, form.ButtonMoto, form.ButtonTraining, form.ButtonChecking, form.ButtonDocuments}.
                                Select(Function(b)
                                           b.PerformClick()
                                           Return form.ListItems.Items.Count & "/" & form.ListFunction.Items.Count
                                       End Function).ToArray())
        ' Only the All products and Auto categories fill the function list; the other four leave
        ' it empty.
        Assert.Equal({"133/25", "81/25", "46/0", "22/0", "10/0", "15/0"}, filled)
    End Sub

    <Fact>
    Public Sub UpToThreeProductsFillTheItemsAndAFourthIsRefused()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "MS003")
                   MailTests.Pick(form, "ET1001")
                   MailTests.Pick(form, "EC1005")
                   ' The boxes come out in EC1005, ET1001, MS003 order, not in the order the
                   ' products were picked.
                   Assert.Equal({" EC1005 - PIN CODE CACULATOR ", " ET1001 - OBD-II SCANTOOL ", " MS003 - CAR METER "}, {form.TextBoxItem1.Text, form.TextBoxItem2.Text, form.TextBoxItem3.Text})
                   Assert.Equal({"250", "250", "120"}, {form.TxtRate1.Text, form.TxtRate2.Text, form.TxtRate3.Text})
                   ' Weights add up: ET1001 and MS003 alone weigh 1350 grams (see MailTests), so
                   ' EC1005 adds 500.
                   Assert.Equal("1850", form.TxtWeigh.Text)
                   ' A fourth pick is refused: the first item box is emptied and the warning below
                   ' is shown.
                   MailTests.Pick(form, "AC1001")
                   Assert.Equal("", form.TextBoxItem1.Text)
               End Sub)
        ' A message box opened inside Ui.Run has been answered and recorded by the time Run
        ' returns.
        Assert.Equal("You only choose 3 products", Ui.Shown.Last())
    End Sub

    <Fact>
    Public Sub AmountsFollowQuantityFreePriceAndDownload()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "ET1001")
                   form.TxtQty1.Text = "3"
                   ' Quantity 3 at a rate of 250 gives 750 for both the line and the subtotal; the
                   ' weight becomes 2400 grams.
                   Assert.Equal({"750", "750", "2400"}, {form.TxtAmount1.Text, form.TxtSubtotal.Text, form.TxtWeigh.Text})
                   form.Checkfreehand.Checked = True
                   ' Free prices make the rate box editable, and a typed rate of 200 gives 200 × 3
                   ' = 600.
                   Assert.False(form.TxtRate1.ReadOnly)
                   form.TxtRate1.Text = "200"
                   Assert.Equal("600", form.TxtAmount1.Text)
                   form.Checkfreehand.Checked = False
                   Assert.True(form.TxtRate1.ReadOnly)
                   form.ButtonAllProducts.PerformClick()
                   ' ET1006 can be sent by email, so the via-email box appears. Choosing it drops
                   ' the product's 80 grams from the weight.
                   MailTests.Pick(form, "ET1006")
                   Assert.True(form.CheckViaemail.Visible)
                   Assert.Equal("80", form.TxtWeigh.Text)
                   form.CheckViaemail.Checked = True
                   Assert.Equal("0", form.TxtWeigh.Text)
                   ' The box is unchecked again so the shared form keeps its default.
                   form.CheckViaemail.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub ShippingFollowsCountryWeightAndCarrier()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "ET1001")
                   MailTests.Pick(form, "MS003")
                   ' Reset has already chosen Germany, so Thailand is chosen first. That way
                   ' choosing Germany again is a real change of selection and raises the event
                   ' that recalculates the fee.
                   form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(" Thailand - A ")
                   form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(" Germany - F ")
                   ' 186.6 is the fee with no carrier chosen for 1350 grams to Germany; choosing
                   ' DPEX lowers it to 56.18.
                   Assert.Equal("186.6", form.TxtShip.Text)
                   form.OptDpex.Checked = True
                   Assert.Equal("56.18", form.TxtShip.Text)
                   ' The form number is the date as ddMMyy followed by the country tag GER.
                   Assert.Equal("Form No:  " & Format(Now.Date, "ddMMyy") & "GER", form.LblLabordercode.Text)
                   Assert.Equal("Today: " & Format(Now.Date, "dd/MM/yyyy"), form.LblTimes.Text)
               End Sub)

        ' Under a regional setting with a decimal comma the fee and the total keep their decimals.
        ' The setting holds only inside one Ui.Run, so the new form is made and used in one.
        IO.File.Delete(Paths.Information)
        ' Fetches the server data as NewForm does, since the new form reads it while loading.
        CheckVersion.check_version()
        Ui.Run(Sub()
                   ' The culture is set on the UI thread, where the form code runs.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                   MyProject.Forms.FrmOrder1002 = Nothing
                   Dim german = MyProject.Forms.FrmOrder1002
                   german.Show()
                   german.ButtonAllProducts.PerformClick()
                   MailTests.Pick(german, "ET1001")
                   MailTests.Pick(german, "MS003")
                   german.CombCountries.SelectedIndex = german.CombCountries.FindStringExact(" Germany - F ")
                   ' Under de-DE the texts still use a decimal point: 186.6 for shipping and 370 +
                   ' 186.6 = 556.6 for the total.
                   Assert.Equal({"186.6", "556.6"}, {german.TxtShip.Text, german.TxtTotal.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub PaypalAddsFivePercentAndVietnameseSeesVnd()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "ET1001")
                   MailTests.Pick(form, "MS003")
                   ' Choosing PayPal also selects DPEX as the carrier.
                   form.OptPaypal.PerformClick()
                   Assert.True(form.OptDpex.Checked)
                   ' The PayPal fee is 5 % of (370 + 56.18) = 21.309, shown as 21.31, so the total
                   ' is 426.18 + 21.31 = 447.49.
                   Assert.Equal({"56.18", "21.31", "447.49"}, {form.TxtShip.Text, form.TxtBank.Text, form.TxtTotal.Text})
                   form.OptCash.PerformClick()
                   ' Cash carries no fee, so the total falls back to 370 + 56.18.
                   Assert.Equal({"0", "426.18"}, {form.TxtBank.Text, form.TxtTotal.Text})
                   form.opt_vietnam.Checked = True
                   form.ButtonAllProducts.PerformClick()
                   form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(" Viet Nam ")
                   MailTests.Pick(form, "ET1001")
                   ' The total is ET1001's 250 USD times the served exchange rate, written with
                   ' thousands separators and up to two decimals.
                   Assert.Equal((250 * CheckVersion.RateUSD_VND).ToString("0,000.##"), form.TxtTotal.Text)
                   Assert.Contains("VND", form.lbltotal.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PaypalShowsTheGuideAndWesternUnionTheDialog()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "ET1001")
                   form.OptPaypal.PerformClick()
               End Sub)
        ' The PayPal guide box is answered with Cancel. The Western Union window is a modal form,
        ' which Ui closes and records by its title.
        Ui.Answer(DialogResult.Cancel)
        Ui.Run(Sub() form.ButtonPaypal.PerformClick())
        Assert.StartsWith("PRE-GUIDE FOR PAYMENT VIA PAYPAL OR CREDIT CARDS:", Ui.Shown.Last())
        Ui.Run(Sub()
                   form.OptWU.PerformClick()
                   ' Choosing Western Union disables the PayPal button.
                   Assert.False(form.ButtonPaypal.Enabled)
                   form.ButtonWU.PerformClick()
               End Sub)
        Assert.Equal("SELVITEC - Western Union / Bank transfer", Ui.Shown.Last())
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheOrder()
        Reset()
        Ui.Run(Sub()
                   MailTests.Pick(form, "ET1001")
                   form.OptPaypal.PerformClick()
                   ' Clear All empties the item boxes, unticks the payment choice and every list
                   ' check, but keeps all 133 products listed.
                   form.ButtonClear.PerformClick()
                   Assert.Equal("", form.TextBoxItem1.Text)
                   Assert.False(form.OptPaypal.Checked)
                   Assert.Equal(0, form.ListItems.CheckedItems.Count)
                   Assert.Equal(133, form.ListItems.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub HoveringAProductPictureShowsItsBigPictureAndTip()
        Reset()
        Ui.Run(Sub()
                   Dim small = form.PictureBox31.Image
                   ' OnMouseHover is protected, so it is called through reflection in place of a
                   ' real mouse hover.
                   GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.PictureBox31, {EventArgs.Empty})
                   ' The hover replaces the small picture with another image.
                   Assert.NotSame(small, form.PictureBox31.Image)
                   Assert.Equal("MOTOSCAN - SCANNER FOR MOTORCYCLES", Ui.ToolTipShown(form.ToolTip1))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheCustomerPageShowsTheComputer()
        ' No Reset here, since the test only reads the computer details.
        Ui.Run(Sub()
                   Assert.Equal(Environment.MachineName, form.LblCompName.Text)
                   Assert.NotEqual("0", form.Label1.Text)
                   Assert.Equal("0", form.Label2.Text)
                   ' The width shown is the primary screen's working area, not its full bounds.
                   Assert.Equal(CStr(Screen.PrimaryScreen.WorkingArea.Width), form.LblResoScreen_w.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheBannerScrollsAndLightsTheCategories()
        ' A fresh form is used so the banner starts from its initial position.
        Dim fresh = StartTests.NewForm()
        Dim x = Ui.Run(Function() fresh.LabelContact.Left)
        ' 1.5 seconds gives the form's timer time to move the banner more than once.
        Threading.Thread.Sleep(1500)
        Ui.Run(Sub()
                   Assert.True(fresh.LabelContact.Visible)
                   ' The banner only ever moves left, in steps of 3 pixels.
                   Assert.Equal(0, (fresh.LabelContact.Left - x) Mod 3)
                   Assert.True(fresh.LabelContact.Left < x)
                   ' A light blue back color marks the All products category as lit.
                   Assert.Equal(Color.LightBlue, fresh.ButtonAllProducts.BackColor)
               End Sub)
    End Sub
End Class
