Imports System.IO

''' <summary>The rules that the order jobs rest on.</summary>
Public Class RuleTests
    ''' <summary>
    ''' Reuses the order form that is showing, as OrderTests does; each test here leaves it as it
    ''' found it.
    ''' </summary>
    Private ReadOnly form As FrmOrder1002 = StartTests.Form()

    <Fact>
    Public Sub ShippingFeeByZoneBandAndCarrier()
        ' Sets the country, the weight and at most one carrier (Nothing leaves every carrier
        ' unchecked), then returns the fee text that TOTAL_SHIPPINGFEE computes.
        Dim fee = Function(country As String, grams As String, carrier As RadioButton)
                      form.CombCountries.SelectedIndex = form.CombCountries.FindStringExact(country)
                      form.TxtWeigh.Text = grams
                      For Each c In {form.OptDpex, form.OptAramex, form.OptEms, form.OptFedex, form.OptDhl, form.OptTnt}
                          c.Checked = c Is carrier
                      Next
                      Return form.TOTAL_SHIPPINGFEE()
                  End Function
        Ui.Run(Sub()
                   form.opt_english.Checked = True
                   form.ButtonAllProducts.PerformClick()
                   ' Free prices stay on during the checks. The Finally turns them off even when
                   ' an assertion fails, so the shared form goes back to its default.
                   form.Checkfreehand.Checked = True
                   Try
                       ' 500 grams is still in the first weight band; 501 grams already costs
                       ' 83.48.
                       Assert.Equal("68.75", fee(" Thailand - A ", "500", Nothing))
                       Assert.Equal("83.48", fee(" Thailand - A ", "501", Nothing))
                       ' 20000 grams is the heaviest weight with a price. Above it, and at 0
                       ' grams, the fee is the word "Request".
                       Assert.Equal("2603.74", fee(" Brazil - H ", "20000", form.OptTnt))
                       Assert.Equal("Request", fee(" Brazil - H ", "20001", form.OptTnt))
                       Assert.Equal("Request", fee(" Thailand - A ", "0", Nothing))
                       ' Viet Nam yields an empty fee rather than a number.
                       Assert.Equal("", fee(" Viet Nam ", "500", Nothing))
                       ' DPEX and Aramex charge the same fee, as do DHL, EMS and FedEx; with no
                       ' carrier chosen it is 68.75.
                       Assert.Equal("20.7", fee(" Thailand - A ", "500", form.OptDpex))
                       Assert.Equal("20.7", fee(" Thailand - A ", "500", form.OptAramex))
                       Assert.Equal("62.09", fee(" Thailand - A ", "500", form.OptDhl))
                       Assert.Equal("62.09", fee(" Thailand - A ", "500", form.OptEms))
                       Assert.Equal("62.09", fee(" Thailand - A ", "500", form.OptFedex))
                   Finally
                       form.Checkfreehand.Checked = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub WeightOfTheDownloadableProductsFollowsTheDownloadChoice()
        Ui.Run(Sub()
                   For Each code In {"ET1006", "MT002A", "ET2031"}
                       form.CheckViaemail.Checked = False
                       ' Each of these three codes weighs 80 grams unless the email download is
                       ' chosen, and then 0.
                       Assert.Equal("80", form.GET_WEIGH(code))
                       form.CheckViaemail.Checked = True
                       Assert.Equal("0", form.GET_WEIGH(code))
                   Next
                   form.CheckViaemail.Checked = False
                   Assert.Equal("0", form.GET_WEIGH("ET1005"))
                   ' Codes must match exactly: a trailing space makes AP0012 weigh 0 instead of
                   ' 300.
                   Assert.Equal("0", form.GET_WEIGH("AP0012 "))
                   Assert.Equal("300", form.GET_WEIGH("AP0012"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheItemBoxesFindTheCodeInTheListText()
        Ui.Run(Sub()
                   form.opt_english.Checked = True
                   form.ButtonAllProducts.PerformClick()
                   ' Setting an item box's text is enough for the form to find the code in it,
                   ' with or without a leading space, and to fill that line's rate.
                   form.TextBoxItem1.Text = "CL001 - motorcyle electronic, electric trainning course (standad course) "
                   form.TextBoxItem2.Text = " DC001 - ALLDATA - Automotive repair data set "
                   form.TextBoxItem3.Text = " ET1008A - JK SCANNER (FULL KIT) "
                   ' The rates are 400, 150 and 1200, and the three products weigh 2300 grams
                   ' together.
                   Assert.Equal({"400", "150", "1200"}, {form.TxtRate1.Text, form.TxtRate2.Text, form.TxtRate3.Text})
                   Assert.Equal("2300", form.TxtWeigh.Text)
                   ' Clear All leaves the shared form empty for later tests.
                   form.ButtonClear.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub TheTextFileHelpers()
        Dim file = Path.GetTempFileName()
        Try
            ' Each call appends one line, an empty one included.
            Module1.doWriteLine(file, "a")
            Module1.doWriteLine(file, "b")
            Module1.doWriteLine(file, "")
            Module1.doWriteLine(file, "c")
            ' Lines are counted from 1, and a line past the end gives Nothing.
            Assert.Equal("b", Module1.ReadTextFile(file, 2))
            Assert.Null(Module1.ReadTextFile(file, 9))
            ' For these four lines the count comes back as the string "2".
            Assert.Equal("2", Module1.CounterlineTextFile(file))
            ' doClearText keeps the file but leaves it with no content.
            Module1.doClearText(file)
            Assert.Equal(0, New FileInfo(file).Length)
        Finally
            IO.File.Delete(file)
        End Try
        ' On a missing file doClearText neither fails nor creates the file.
        Module1.doClearText(file)
        Assert.False(IO.File.Exists(file))
        ' Run on the UI thread because a missing file opens a message box, which Ui answers. The
        ' count is then "0".
        Assert.Equal("0", Ui.Run(Function() Module1.CounterlineTextFile(file)))
        Assert.Equal(" Error: Setting file not found", Ui.Shown.Last())
        ' ReadTextFile, unlike the count, throws on a missing file.
        Assert.Throws(Of FileNotFoundException)(Function() Module1.ReadTextFile(file, 1))
    End Sub
End Class
