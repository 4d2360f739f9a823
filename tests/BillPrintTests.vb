Public Class BillPrintTests
    Implements IClassFixture(Of ShopDatabase)

    <Fact>
    Public Sub SecondLayoutBuildsItsBands()
        Dim report As New MivoRoXtra1
        Assert.Equal(3, report.Bands.Count)
        Assert.Equal(1, report.Detail.Controls.Count)
        Assert.Equal(6, report.PageFooter.Controls.Count)
        Assert.Contains(report.xrlblTitle, report.ReportHeader.Controls)
        Assert.Equal("TAX INVOICE", report.xrlblTitle.Text)
        Assert.Equal(8, report.XrTable2.Rows(0).Cells.Count)
        Assert.Equal(report.xrtblStoreDetails.Location.X + report.xrtblStoreDetails.Size.Width, report.XrTable1.Location.X)
        Assert.Equal(report.xrtblBillTo.Size.Width, report.XrTable1.Location.X + report.XrTable1.Size.Width)
    End Sub

    <Fact>
    Public Sub CustomerBillWithFeedbackFillsTheInvoice()
        Dim report As MivoRoXtra = ShopDatabase.Print(New TelleTec, 42)
        Assert.Equal("SA42", report.xrcellInvoiceNoValue.Text)
        Assert.Equal("05/Jan/2026", report.xrcellInvoiceDateValue.Text)
        Assert.Equal({"Test Store", "A1", "A2", "A3,City - 560001", "India", "111", "DL7", "TIN7"},
                     {report.xrcellStoreBrandName.Text, report.xrcellA1.Text, report.xrcellA2.Text, report.xrcellA3.Text,
                      report.xrcellCountryValue.Text, report.xrcellPh.Text, report.xrcellCstvalue.Text, report.xrcellTinValue.Text})
        Assert.Equal("B3" & vbCrLf & "B4" & vbCrLf & "B5" & vbCrLf & "B6" & vbCrLf & "T :BILLPH" & vbCrLf, report.xrcellBillToAddress.Text)
        Assert.Equal("Ship Name" & vbCrLf & "S1," & vbCrLf & "S2," & vbCrLf & "S3" & vbCrLf & "T : SHIPPH", report.xrcellShipToAddress.Text)
        Assert.Equal("KTIN", report.xrcellTin.Text)
        Assert.Equal("KTIN", report.xrcellTin1.Text)
        Assert.Equal({"70.00", "12.34", "0.25", "1250.75", "1300.00", "1180.50", "3", "Sam", "REF1"},
                     {report.xrcellTransportationValue.Text, report.xrcellKNCSTValue.Text, report.xrcellRoundoffValue.Text,
                      report.xrcellGrossTotalValue.Text, report.xrcellTotalMrpValue.Text, report.xrcellSubTotalValue.Text,
                      report.xrcellTotalQuantityValue.Text, report.xrcellSalesValue.Text, report.XrTableCell10.Text})
        Assert.Equal("Rupees One Thousand Two Hundred Fifty and Seventy Five Paise Only", report.xrcellSumInWordsValue.Text)
        Dim lines As DataTable = CType(report.DataSource, DataSet).Tables(report.DataMember)
        Assert.Equal({"Prod A", "Prod B"}, {lines.Rows(0)("ProductName"), lines.Rows(1)("ProductName")})
        Assert.Equal("Product.ProductName", report.xrcellDescriptionValue.DataBindings(0).DataMember)
        Assert.Equal("{0:F2}", report.xrcellTotalAmtValue.DataBindings(0).FormatString)
    End Sub

    <Fact>
    Public Sub CustomerBillWithoutFeedbackTakesTheCustomerRecord()
        Dim report As MivoRoXtra = ShopDatabase.Print(New TelleTec, 43)
        Assert.Equal("Kiran" & vbCrLf & "CA1," & vbCrLf & "CA2," & vbCrLf & "CA3" & vbCrLf & "CaCity - CAPIN" & vbCrLf & "T :CAMOB", report.xrcellBillToAddress.Text)
        Assert.Equal("Kiran" & vbCrLf & vbCrLf & "T : DAMOB", report.xrcellShipToAddress.Text)
    End Sub

    <Fact>
    Public Sub WalkInBillHasNoAddressesAndShowsTheManualNumber()
        Dim blank As New MivoRoXtra
        Dim report As MivoRoXtra = ShopDatabase.Print(New TelleTec, 44)
        Assert.Equal(blank.xrcellBillToAddress.Text, report.xrcellBillToAddress.Text)
        Assert.Equal(blank.xrcellShipToAddress.Text, report.xrcellShipToAddress.Text)
        Assert.Equal("0.00", report.xrcellRoundoffValue.Text)
        Assert.Equal("M44", report.XrTableCell10.Text)
    End Sub

    <Fact>
    Public Sub MissingPartsEndInTheirErrors()
        Assert.Equal("Invalid Header ErrChk : 3", Assert.Throws(Of ApplicationException)(Sub() ShopDatabase.Print(New TelleTec, 99)).Message)
        Assert.Equal("Invalid Store Data ErrChk : 4", Assert.Throws(Of ApplicationException)(Sub() ShopDatabase.Print(New TelleTec, 45)).Message)
        Assert.Equal("Invalid Detail ErrChk : 5", Assert.Throws(Of ApplicationException)(Sub() ShopDatabase.Print(New TelleTec, 46)).Message)
        Assert.Equal("Invalid Supplier Data ErrChk : 6", Assert.Throws(Of ApplicationException)(Sub() ShopDatabase.Print(New TelleTec, 47, 8)).Message)
    End Sub

    <Fact>
    Public Sub CaAddressRebuildsTheShipToBlockFromTheCustomer()
        Dim plugin As New TelleTec
        Dim report As MivoRoXtra = ShopDatabase.Print(plugin, 42)
        plugin.CreateCaAddress()
        Assert.Equal(vbCrLf & "Kiran" & vbCrLf & "CA1" & vbCrLf & "CA2," & vbCrLf & "CA3," & vbCrLf & "CaCity - CAPIN" & vbCrLf & "T : CAMOB", report.xrcellShipToAddress.Text)
        Assert.Equal("KTIN", report.xrcellTin1.Text)
    End Sub

    <Fact>
    Public Sub CaAddressFromSaleRebuildsTheBillToBlock()
        Dim plugin As New TelleTec
        Dim report As MivoRoXtra = ShopDatabase.Print(plugin, 42)
        plugin.CreateCaAddressFromSI()
        Assert.Equal("Kiran" & vbCrLf & "S1," & vbCrLf & "S2," & vbCrLf & "S3" & vbCrLf & "T : DAMOB", report.xrcellBillToAddress.Text)
    End Sub

End Class
