Partial Class MivoRoXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellCodeValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDescriptionValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellQtyValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellMRPValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDisValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellRateValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTaxValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTotalAmtValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.xrtblDetailsHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDis = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTotalAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblBillToAddress = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellBillToAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellShipToAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTin = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTin1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblBillTo = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellBillTo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellShipTo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellInvoiceNoValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellInvoiceDateValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellBuyerOrderNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellBuyerOrderNoValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellDespatchedThrough = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDespatchedThroughValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellDespatchDocNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDespatchDocNoValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellDespatchDocDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellDespatchDocDateValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblStoreDetails = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellA1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellA2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellA3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellCountryValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellCountry = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellPh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellCst = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellCstvalue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTinValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrlblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellTotalQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTotalQuantityValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellSubTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellSubTotalValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellTotalMrp = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTotalMrpValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellTotalLineDis = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellTransportation = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellTransportationValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellKNCST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellKNCSTValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellRoundOff = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellRoundoffValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrGrossTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellGrossTotalValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblAmount = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellSumInWords = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellSumInWordsValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellSalesAssociateName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellSalesValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrtblFooter = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellFooterRight = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellFooterLeftCnt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellDocumentRemarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrcellEndLeft = New DevExpress.XtraReports.UI.XRTableCell()
        Me.xrcellEndRight = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblDetailsHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblBillToAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblBillTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblStoreDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtblFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.BorderWidth = 1
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15})
        Me.XrTable2.Size = New System.Drawing.Size(800, 25)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseBorderWidth = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellCodeValue, Me.xrcellDescriptionValue, Me.xrcellQtyValue, Me.xrcellMRPValue, Me.xrcellDisValue, Me.xrcellRateValue, Me.xrcellTaxValue, Me.xrcellTotalAmtValue})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(800, 25)
        '
        'xrcellCodeValue
        '
        Me.xrcellCodeValue.Location = New System.Drawing.Point(0, 0)
        Me.xrcellCodeValue.Name = "xrcellCodeValue"
        Me.xrcellCodeValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCodeValue.Size = New System.Drawing.Size(110, 25)
        Me.xrcellCodeValue.Text = vbCrLf
        '
        'xrcellDescriptionValue
        '
        Me.xrcellDescriptionValue.Location = New System.Drawing.Point(110, 0)
        Me.xrcellDescriptionValue.Name = "xrcellDescriptionValue"
        Me.xrcellDescriptionValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDescriptionValue.Size = New System.Drawing.Size(210, 25)
        Me.xrcellDescriptionValue.StylePriority.UseTextAlignment = False
        Me.xrcellDescriptionValue.Text = vbCrLf
        Me.xrcellDescriptionValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrcellQtyValue
        '
        Me.xrcellQtyValue.Location = New System.Drawing.Point(320, 0)
        Me.xrcellQtyValue.Name = "xrcellQtyValue"
        Me.xrcellQtyValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellQtyValue.Size = New System.Drawing.Size(60, 25)
        Me.xrcellQtyValue.StylePriority.UseTextAlignment = False
        Me.xrcellQtyValue.Text = vbCrLf
        Me.xrcellQtyValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellMRPValue
        '
        Me.xrcellMRPValue.Location = New System.Drawing.Point(380, 0)
        Me.xrcellMRPValue.Name = "xrcellMRPValue"
        Me.xrcellMRPValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellMRPValue.Size = New System.Drawing.Size(80, 25)
        Me.xrcellMRPValue.StylePriority.UseTextAlignment = False
        Me.xrcellMRPValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellDisValue
        '
        Me.xrcellDisValue.Location = New System.Drawing.Point(460, 0)
        Me.xrcellDisValue.Name = "xrcellDisValue"
        Me.xrcellDisValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDisValue.Size = New System.Drawing.Size(80, 25)
        Me.xrcellDisValue.StylePriority.UseTextAlignment = False
        Me.xrcellDisValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellRateValue
        '
        Me.xrcellRateValue.Location = New System.Drawing.Point(540, 0)
        Me.xrcellRateValue.Name = "xrcellRateValue"
        Me.xrcellRateValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellRateValue.Size = New System.Drawing.Size(80, 25)
        Me.xrcellRateValue.StylePriority.UseTextAlignment = False
        Me.xrcellRateValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellTaxValue
        '
        Me.xrcellTaxValue.Location = New System.Drawing.Point(620, 0)
        Me.xrcellTaxValue.Name = "xrcellTaxValue"
        Me.xrcellTaxValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTaxValue.Size = New System.Drawing.Size(90, 25)
        Me.xrcellTaxValue.StylePriority.UseTextAlignment = False
        Me.xrcellTaxValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellTotalAmtValue
        '
        Me.xrcellTotalAmtValue.Location = New System.Drawing.Point(710, 0)
        Me.xrcellTotalAmtValue.Name = "xrcellTotalAmtValue"
        Me.xrcellTotalAmtValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalAmtValue.Size = New System.Drawing.Size(90, 25)
        Me.xrcellTotalAmtValue.StylePriority.UseTextAlignment = False
        Me.xrcellTotalAmtValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrtblDetailsHeader, Me.xrtblBillToAddress, Me.xrtblBillTo, Me.XrTable1, Me.xrtblStoreDetails, Me.xrlblTitle})
        Me.ReportHeader.Height = 410
        Me.ReportHeader.Name = "ReportHeader"
        '
        'xrtblDetailsHeader
        '
        Me.xrtblDetailsHeader.BackColor = System.Drawing.Color.LightGray
        Me.xrtblDetailsHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrtblDetailsHeader.BorderWidth = 1
        Me.xrtblDetailsHeader.Location = New System.Drawing.Point(0, 385)
        Me.xrtblDetailsHeader.Name = "xrtblDetailsHeader"
        Me.xrtblDetailsHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow14})
        Me.xrtblDetailsHeader.Size = New System.Drawing.Size(800, 25)
        Me.xrtblDetailsHeader.StylePriority.UseBackColor = False
        Me.xrtblDetailsHeader.StylePriority.UseBorders = False
        Me.xrtblDetailsHeader.StylePriority.UseBorderWidth = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellCode, Me.xrcellDescription, Me.xrcellQty, Me.xrcellMRP, Me.xrcellDis, Me.xrcellRate, Me.xrcellTax, Me.xrcellTotalAmt})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(800, 25)
        '
        'xrcellCode
        '
        Me.xrcellCode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellCode.Location = New System.Drawing.Point(0, 0)
        Me.xrcellCode.Name = "xrcellCode"
        Me.xrcellCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCode.Size = New System.Drawing.Size(110, 25)
        Me.xrcellCode.StylePriority.UseFont = False
        Me.xrcellCode.StylePriority.UseTextAlignment = False
        Me.xrcellCode.Text = "CODE"
        Me.xrcellCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellDescription
        '
        Me.xrcellDescription.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDescription.Location = New System.Drawing.Point(110, 0)
        Me.xrcellDescription.Name = "xrcellDescription"
        Me.xrcellDescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDescription.Size = New System.Drawing.Size(210, 25)
        Me.xrcellDescription.StylePriority.UseFont = False
        Me.xrcellDescription.StylePriority.UseTextAlignment = False
        Me.xrcellDescription.Text = "DESCRIPTION"
        Me.xrcellDescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellQty
        '
        Me.xrcellQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellQty.Location = New System.Drawing.Point(320, 0)
        Me.xrcellQty.Name = "xrcellQty"
        Me.xrcellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellQty.Size = New System.Drawing.Size(60, 25)
        Me.xrcellQty.StylePriority.UseFont = False
        Me.xrcellQty.StylePriority.UseTextAlignment = False
        Me.xrcellQty.Text = "QTY"
        Me.xrcellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellMRP
        '
        Me.xrcellMRP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellMRP.Location = New System.Drawing.Point(380, 0)
        Me.xrcellMRP.Name = "xrcellMRP"
        Me.xrcellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellMRP.Size = New System.Drawing.Size(80, 25)
        Me.xrcellMRP.StylePriority.UseFont = False
        Me.xrcellMRP.StylePriority.UseTextAlignment = False
        Me.xrcellMRP.Text = "MRP"
        Me.xrcellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellDis
        '
        Me.xrcellDis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDis.Location = New System.Drawing.Point(460, 0)
        Me.xrcellDis.Name = "xrcellDis"
        Me.xrcellDis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDis.Size = New System.Drawing.Size(80, 25)
        Me.xrcellDis.StylePriority.UseFont = False
        Me.xrcellDis.StylePriority.UseTextAlignment = False
        Me.xrcellDis.Text = "DIS AMT"
        Me.xrcellDis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellRate
        '
        Me.xrcellRate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellRate.Location = New System.Drawing.Point(540, 0)
        Me.xrcellRate.Name = "xrcellRate"
        Me.xrcellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellRate.Size = New System.Drawing.Size(80, 25)
        Me.xrcellRate.StylePriority.UseFont = False
        Me.xrcellRate.StylePriority.UseTextAlignment = False
        Me.xrcellRate.Text = "RATE"
        Me.xrcellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellTax
        '
        Me.xrcellTax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTax.Location = New System.Drawing.Point(620, 0)
        Me.xrcellTax.Name = "xrcellTax"
        Me.xrcellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTax.Size = New System.Drawing.Size(90, 25)
        Me.xrcellTax.StylePriority.UseFont = False
        Me.xrcellTax.StylePriority.UseTextAlignment = False
        Me.xrcellTax.Text = "TAX %"
        Me.xrcellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellTotalAmt
        '
        Me.xrcellTotalAmt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTotalAmt.Location = New System.Drawing.Point(710, 0)
        Me.xrcellTotalAmt.Name = "xrcellTotalAmt"
        Me.xrcellTotalAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalAmt.Size = New System.Drawing.Size(90, 25)
        Me.xrcellTotalAmt.StylePriority.UseFont = False
        Me.xrcellTotalAmt.StylePriority.UseTextAlignment = False
        Me.xrcellTotalAmt.Text = "TOTAL AMT"
        Me.xrcellTotalAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrtblBillToAddress
        '
        Me.xrtblBillToAddress.Location = New System.Drawing.Point(0, 242)
        Me.xrtblBillToAddress.Name = "xrtblBillToAddress"
        Me.xrtblBillToAddress.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12, Me.XrTableRow13})
        Me.xrtblBillToAddress.Size = New System.Drawing.Size(800, 142)
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellBillToAddress, Me.xrcellShipToAddress})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(800, 125)
        Me.XrTableRow12.StylePriority.UseBorders = False
        '
        'xrcellBillToAddress
        '
        Me.xrcellBillToAddress.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellBillToAddress.BorderWidth = 1
        Me.xrcellBillToAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellBillToAddress.Location = New System.Drawing.Point(0, 0)
        Me.xrcellBillToAddress.Multiline = True
        Me.xrcellBillToAddress.Name = "xrcellBillToAddress"
        Me.xrcellBillToAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellBillToAddress.Size = New System.Drawing.Size(425, 125)
        Me.xrcellBillToAddress.StylePriority.UseBorders = False
        Me.xrcellBillToAddress.StylePriority.UseBorderWidth = False
        Me.xrcellBillToAddress.StylePriority.UseFont = False
        '
        'xrcellShipToAddress
        '
        Me.xrcellShipToAddress.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellShipToAddress.BorderWidth = 1
        Me.xrcellShipToAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellShipToAddress.Location = New System.Drawing.Point(425, 0)
        Me.xrcellShipToAddress.Multiline = True
        Me.xrcellShipToAddress.Name = "xrcellShipToAddress"
        Me.xrcellShipToAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellShipToAddress.Size = New System.Drawing.Size(375, 125)
        Me.xrcellShipToAddress.StylePriority.UseBorders = False
        Me.xrcellShipToAddress.StylePriority.UseBorderWidth = False
        Me.xrcellShipToAddress.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.xrcellTin, Me.XrTableCell18, Me.xrcellTin1})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(800, 17)
        Me.XrTableRow13.StylePriority.UseBorders = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell17.BorderWidth = 1
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(50, 17)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseBorderWidth = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "TIN :"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellTin
        '
        Me.xrcellTin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrcellTin.BorderWidth = 1
        Me.xrcellTin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTin.Location = New System.Drawing.Point(50, 0)
        Me.xrcellTin.Name = "xrcellTin"
        Me.xrcellTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTin.Size = New System.Drawing.Size(375, 17)
        Me.xrcellTin.StylePriority.UseBorders = False
        Me.xrcellTin.StylePriority.UseBorderWidth = False
        Me.xrcellTin.StylePriority.UseFont = False
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(425, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(50, 17)
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "TIN :"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellTin1
        '
        Me.xrcellTin1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellTin1.BorderWidth = 1
        Me.xrcellTin1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTin1.Location = New System.Drawing.Point(475, 0)
        Me.xrcellTin1.Name = "xrcellTin1"
        Me.xrcellTin1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTin1.Size = New System.Drawing.Size(325, 17)
        Me.xrcellTin1.StylePriority.UseBorders = False
        Me.xrcellTin1.StylePriority.UseBorderWidth = False
        Me.xrcellTin1.StylePriority.UseFont = False
        '
        'xrtblBillTo
        '
        Me.xrtblBillTo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.xrtblBillTo.Location = New System.Drawing.Point(0, 217)
        Me.xrtblBillTo.Name = "xrtblBillTo"
        Me.xrtblBillTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.xrtblBillTo.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.xrtblBillTo.Size = New System.Drawing.Size(800, 25)
        Me.xrtblBillTo.StylePriority.UseBorders = False
        Me.xrtblBillTo.StylePriority.UsePadding = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellBillTo, Me.xrcellShipTo})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(800, 25)
        Me.XrTableRow11.StylePriority.UseBorders = False
        '
        'xrcellBillTo
        '
        Me.xrcellBillTo.BackColor = System.Drawing.Color.LightGray
        Me.xrcellBillTo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellBillTo.BorderWidth = 1
        Me.xrcellBillTo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellBillTo.Location = New System.Drawing.Point(0, 0)
        Me.xrcellBillTo.Name = "xrcellBillTo"
        Me.xrcellBillTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellBillTo.Size = New System.Drawing.Size(425, 25)
        Me.xrcellBillTo.StylePriority.UseBackColor = False
        Me.xrcellBillTo.StylePriority.UseBorders = False
        Me.xrcellBillTo.StylePriority.UseBorderWidth = False
        Me.xrcellBillTo.StylePriority.UseFont = False
        Me.xrcellBillTo.StylePriority.UseTextAlignment = False
        Me.xrcellBillTo.Text = "BILL To"
        Me.xrcellBillTo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellShipTo
        '
        Me.xrcellShipTo.BackColor = System.Drawing.Color.LightGray
        Me.xrcellShipTo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellShipTo.BorderWidth = 1
        Me.xrcellShipTo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellShipTo.Location = New System.Drawing.Point(425, 0)
        Me.xrcellShipTo.Name = "xrcellShipTo"
        Me.xrcellShipTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellShipTo.Size = New System.Drawing.Size(375, 25)
        Me.xrcellShipTo.StylePriority.UseBackColor = False
        Me.xrcellShipTo.StylePriority.UseBorders = False
        Me.xrcellShipTo.StylePriority.UseBorderWidth = False
        Me.xrcellShipTo.StylePriority.UseFont = False
        Me.xrcellShipTo.StylePriority.UseTextAlignment = False
        Me.xrcellShipTo.Text = "SHIP TO"
        Me.xrcellShipTo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(425, 25)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow10})
        Me.XrTable1.Size = New System.Drawing.Size(375, 192)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellInvoiceNo, Me.xrcellInvoiceNoValue})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(375, 20)
        Me.XrTableRow4.StylePriority.UseBorders = False
        '
        'xrcellInvoiceNo
        '
        Me.xrcellInvoiceNo.BorderWidth = 1
        Me.xrcellInvoiceNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellInvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.xrcellInvoiceNo.Name = "xrcellInvoiceNo"
        Me.xrcellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellInvoiceNo.Size = New System.Drawing.Size(162, 20)
        Me.xrcellInvoiceNo.StylePriority.UseBorderWidth = False
        Me.xrcellInvoiceNo.StylePriority.UseFont = False
        Me.xrcellInvoiceNo.Text = "InvoiceNo"
        '
        'xrcellInvoiceNoValue
        '
        Me.xrcellInvoiceNoValue.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellInvoiceNoValue.BorderWidth = 1
        Me.xrcellInvoiceNoValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellInvoiceNoValue.Name = "xrcellInvoiceNoValue"
        Me.xrcellInvoiceNoValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellInvoiceNoValue.Size = New System.Drawing.Size(213, 20)
        Me.xrcellInvoiceNoValue.StylePriority.UseBorders = False
        Me.xrcellInvoiceNoValue.StylePriority.UseBorderWidth = False
        Me.xrcellInvoiceNoValue.StylePriority.UseTextAlignment = False
        Me.xrcellInvoiceNoValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellInvoiceDate, Me.xrcellInvoiceDateValue})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(375, 20)
        '
        'xrcellInvoiceDate
        '
        Me.xrcellInvoiceDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellInvoiceDate.Location = New System.Drawing.Point(0, 0)
        Me.xrcellInvoiceDate.Name = "xrcellInvoiceDate"
        Me.xrcellInvoiceDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellInvoiceDate.Size = New System.Drawing.Size(162, 20)
        Me.xrcellInvoiceDate.StylePriority.UseFont = False
        Me.xrcellInvoiceDate.Text = "InvoiceDate"
        '
        'xrcellInvoiceDateValue
        '
        Me.xrcellInvoiceDateValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellInvoiceDateValue.BorderWidth = 1
        Me.xrcellInvoiceDateValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellInvoiceDateValue.Name = "xrcellInvoiceDateValue"
        Me.xrcellInvoiceDateValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellInvoiceDateValue.Size = New System.Drawing.Size(213, 20)
        Me.xrcellInvoiceDateValue.StylePriority.UseBorders = False
        Me.xrcellInvoiceDateValue.StylePriority.UseBorderWidth = False
        Me.xrcellInvoiceDateValue.StylePriority.UseTextAlignment = False
        Me.xrcellInvoiceDateValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellBuyerOrderNo, Me.xrcellBuyerOrderNoValue})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(375, 20)
        '
        'xrcellBuyerOrderNo
        '
        Me.xrcellBuyerOrderNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellBuyerOrderNo.Location = New System.Drawing.Point(0, 0)
        Me.xrcellBuyerOrderNo.Name = "xrcellBuyerOrderNo"
        Me.xrcellBuyerOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellBuyerOrderNo.Size = New System.Drawing.Size(162, 20)
        Me.xrcellBuyerOrderNo.StylePriority.UseFont = False
        Me.xrcellBuyerOrderNo.StylePriority.UseTextAlignment = False
        Me.xrcellBuyerOrderNo.Text = "Buyer Order No"
        Me.xrcellBuyerOrderNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellBuyerOrderNoValue
        '
        Me.xrcellBuyerOrderNoValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellBuyerOrderNoValue.BorderWidth = 1
        Me.xrcellBuyerOrderNoValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellBuyerOrderNoValue.Name = "xrcellBuyerOrderNoValue"
        Me.xrcellBuyerOrderNoValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellBuyerOrderNoValue.Size = New System.Drawing.Size(213, 20)
        Me.xrcellBuyerOrderNoValue.StylePriority.UseBorders = False
        Me.xrcellBuyerOrderNoValue.StylePriority.UseBorderWidth = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(375, 54)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(162, 54)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell9.BorderWidth = 1
        Me.XrTableCell9.Location = New System.Drawing.Point(162, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(213, 54)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseBorderWidth = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellDespatchedThrough, Me.xrcellDespatchedThroughValue})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(375, 20)
        '
        'xrcellDespatchedThrough
        '
        Me.xrcellDespatchedThrough.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDespatchedThrough.Location = New System.Drawing.Point(0, 0)
        Me.xrcellDespatchedThrough.Name = "xrcellDespatchedThrough"
        Me.xrcellDespatchedThrough.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchedThrough.Size = New System.Drawing.Size(162, 20)
        Me.xrcellDespatchedThrough.StylePriority.UseFont = False
        Me.xrcellDespatchedThrough.Text = "Despatched Through"
        '
        'xrcellDespatchedThroughValue
        '
        Me.xrcellDespatchedThroughValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellDespatchedThroughValue.BorderWidth = 1
        Me.xrcellDespatchedThroughValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellDespatchedThroughValue.Name = "xrcellDespatchedThroughValue"
        Me.xrcellDespatchedThroughValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchedThroughValue.Size = New System.Drawing.Size(213, 20)
        Me.xrcellDespatchedThroughValue.StylePriority.UseBorders = False
        Me.xrcellDespatchedThroughValue.StylePriority.UseBorderWidth = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellDespatchDocNo, Me.xrcellDespatchDocNoValue})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(375, 29)
        '
        'xrcellDespatchDocNo
        '
        Me.xrcellDespatchDocNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDespatchDocNo.Location = New System.Drawing.Point(0, 0)
        Me.xrcellDespatchDocNo.Name = "xrcellDespatchDocNo"
        Me.xrcellDespatchDocNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchDocNo.Size = New System.Drawing.Size(162, 29)
        Me.xrcellDespatchDocNo.StylePriority.UseFont = False
        Me.xrcellDespatchDocNo.Text = "Despatch Doc No"
        '
        'xrcellDespatchDocNoValue
        '
        Me.xrcellDespatchDocNoValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellDespatchDocNoValue.BorderWidth = 1
        Me.xrcellDespatchDocNoValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellDespatchDocNoValue.Name = "xrcellDespatchDocNoValue"
        Me.xrcellDespatchDocNoValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchDocNoValue.Size = New System.Drawing.Size(213, 29)
        Me.xrcellDespatchDocNoValue.StylePriority.UseBorders = False
        Me.xrcellDespatchDocNoValue.StylePriority.UseBorderWidth = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellDespatchDocDate, Me.xrcellDespatchDocDateValue})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(375, 29)
        '
        'xrcellDespatchDocDate
        '
        Me.xrcellDespatchDocDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDespatchDocDate.Location = New System.Drawing.Point(0, 0)
        Me.xrcellDespatchDocDate.Name = "xrcellDespatchDocDate"
        Me.xrcellDespatchDocDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchDocDate.Size = New System.Drawing.Size(162, 29)
        Me.xrcellDespatchDocDate.StylePriority.UseFont = False
        Me.xrcellDespatchDocDate.Text = "Despatch Doc Date"
        '
        'xrcellDespatchDocDateValue
        '
        Me.xrcellDespatchDocDateValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellDespatchDocDateValue.BorderWidth = 1
        Me.xrcellDespatchDocDateValue.Location = New System.Drawing.Point(162, 0)
        Me.xrcellDespatchDocDateValue.Multiline = True
        Me.xrcellDespatchDocDateValue.Name = "xrcellDespatchDocDateValue"
        Me.xrcellDespatchDocDateValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDespatchDocDateValue.Size = New System.Drawing.Size(213, 29)
        Me.xrcellDespatchDocDateValue.StylePriority.UseBorders = False
        Me.xrcellDespatchDocDateValue.StylePriority.UseBorderWidth = False
        Me.xrcellDespatchDocDateValue.StylePriority.UseTextAlignment = False
        Me.xrcellDespatchDocDateValue.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.xrcellDespatchDocDateValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtblStoreDetails
        '
        Me.xrtblStoreDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrtblStoreDetails.Location = New System.Drawing.Point(0, 25)
        Me.xrtblStoreDetails.Name = "xrtblStoreDetails"
        Me.xrtblStoreDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow37, Me.XrTableRow35, Me.XrTableRow36, Me.XrTableRow33, Me.XrTableRow39, Me.XrTableRow34, Me.XrTableRow38, Me.XrTableRow2, Me.XrTableRow3})
        Me.xrtblStoreDetails.Size = New System.Drawing.Size(425, 192)
        Me.xrtblStoreDetails.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellStoreBrandName})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellStoreBrandName
        '
        Me.xrcellStoreBrandName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellStoreBrandName.BorderWidth = 1
        Me.xrcellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.xrcellStoreBrandName.Multiline = True
        Me.xrcellStoreBrandName.Name = "xrcellStoreBrandName"
        Me.xrcellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellStoreBrandName.Size = New System.Drawing.Size(425, 21)
        Me.xrcellStoreBrandName.StylePriority.UseBorders = False
        Me.xrcellStoreBrandName.StylePriority.UseBorderWidth = False
        Me.xrcellStoreBrandName.StylePriority.UseFont = False
        Me.xrcellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.xrcellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellA1})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellA1
        '
        Me.xrcellA1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellA1.BorderWidth = 1
        Me.xrcellA1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellA1.Location = New System.Drawing.Point(0, 0)
        Me.xrcellA1.Name = "xrcellA1"
        Me.xrcellA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellA1.Size = New System.Drawing.Size(425, 21)
        Me.xrcellA1.StylePriority.UseBorders = False
        Me.xrcellA1.StylePriority.UseBorderWidth = False
        Me.xrcellA1.StylePriority.UseFont = False
        Me.xrcellA1.StylePriority.UseTextAlignment = False
        Me.xrcellA1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellA2})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellA2
        '
        Me.xrcellA2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellA2.BorderWidth = 1
        Me.xrcellA2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellA2.Location = New System.Drawing.Point(0, 0)
        Me.xrcellA2.Name = "xrcellA2"
        Me.xrcellA2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellA2.Size = New System.Drawing.Size(425, 21)
        Me.xrcellA2.StylePriority.UseBorders = False
        Me.xrcellA2.StylePriority.UseBorderWidth = False
        Me.xrcellA2.StylePriority.UseFont = False
        Me.xrcellA2.StylePriority.UseTextAlignment = False
        Me.xrcellA2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellA3})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellA3
        '
        Me.xrcellA3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellA3.BorderWidth = 1
        Me.xrcellA3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellA3.Location = New System.Drawing.Point(0, 0)
        Me.xrcellA3.Name = "xrcellA3"
        Me.xrcellA3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellA3.Size = New System.Drawing.Size(425, 21)
        Me.xrcellA3.StylePriority.UseBorders = False
        Me.xrcellA3.StylePriority.UseBorderWidth = False
        Me.xrcellA3.StylePriority.UseFont = False
        Me.xrcellA3.StylePriority.UseTextAlignment = False
        Me.xrcellA3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellCountryValue})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellCountryValue
        '
        Me.xrcellCountryValue.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellCountryValue.BorderWidth = 1
        Me.xrcellCountryValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellCountryValue.Location = New System.Drawing.Point(0, 0)
        Me.xrcellCountryValue.Name = "xrcellCountryValue"
        Me.xrcellCountryValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCountryValue.Size = New System.Drawing.Size(425, 21)
        Me.xrcellCountryValue.StylePriority.UseBorders = False
        Me.xrcellCountryValue.StylePriority.UseBorderWidth = False
        Me.xrcellCountryValue.StylePriority.UseFont = False
        Me.xrcellCountryValue.StylePriority.UseTextAlignment = False
        Me.xrcellCountryValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellCountry})
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Size = New System.Drawing.Size(425, 21)
        '
        'xrcellCountry
        '
        Me.xrcellCountry.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellCountry.BorderWidth = 1
        Me.xrcellCountry.Location = New System.Drawing.Point(0, 0)
        Me.xrcellCountry.Name = "xrcellCountry"
        Me.xrcellCountry.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCountry.Size = New System.Drawing.Size(425, 21)
        Me.xrcellCountry.StylePriority.UseBorders = False
        Me.xrcellCountry.StylePriority.UseBorderWidth = False
        Me.xrcellCountry.StylePriority.UseTextAlignment = False
        Me.xrcellCountry.Text = " "
        Me.xrcellCountry.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(425, 23)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell1.BorderWidth = 1
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(425, 23)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseBorderWidth = False
        Me.XrTableCell1.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.xrcellPh})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(425, 14)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell22.BorderWidth = 1
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(40, 14)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseBorderWidth = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "PH    :"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrcellPh
        '
        Me.xrcellPh.Location = New System.Drawing.Point(40, 0)
        Me.xrcellPh.Name = "xrcellPh"
        Me.xrcellPh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellPh.Size = New System.Drawing.Size(385, 14)
        Me.xrcellPh.StylePriority.UseTextAlignment = False
        Me.xrcellPh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellCst, Me.xrcellCstvalue})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(425, 14)
        '
        'xrcellCst
        '
        Me.xrcellCst.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellCst.BorderWidth = 1
        Me.xrcellCst.Location = New System.Drawing.Point(0, 0)
        Me.xrcellCst.Name = "xrcellCst"
        Me.xrcellCst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCst.Size = New System.Drawing.Size(40, 14)
        Me.xrcellCst.StylePriority.UseBorders = False
        Me.xrcellCst.StylePriority.UseBorderWidth = False
        Me.xrcellCst.StylePriority.UseTextAlignment = False
        Me.xrcellCst.Text = "CIN  :"
        Me.xrcellCst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrcellCstvalue
        '
        Me.xrcellCstvalue.Location = New System.Drawing.Point(40, 0)
        Me.xrcellCstvalue.Name = "xrcellCstvalue"
        Me.xrcellCstvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellCstvalue.Size = New System.Drawing.Size(385, 14)
        Me.xrcellCstvalue.StylePriority.UseTextAlignment = False
        Me.xrcellCstvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.xrcellTinValue})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(425, 15)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell24.BorderWidth = 1
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(40, 15)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseBorderWidth = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "TIN  :"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrcellTinValue
        '
        Me.xrcellTinValue.Location = New System.Drawing.Point(40, 0)
        Me.xrcellTinValue.Name = "xrcellTinValue"
        Me.xrcellTinValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTinValue.Size = New System.Drawing.Size(385, 15)
        Me.xrcellTinValue.StylePriority.UseTextAlignment = False
        Me.xrcellTinValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrlblTitle
        '
        Me.xrlblTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.xrlblTitle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlblTitle.Location = New System.Drawing.Point(333, 0)
        Me.xrlblTitle.Name = "xrlblTitle"
        Me.xrlblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlblTitle.Size = New System.Drawing.Size(142, 23)
        Me.xrlblTitle.StylePriority.UseBorders = False
        Me.xrlblTitle.StylePriority.UseFont = False
        Me.xrlblTitle.StylePriority.UseTextAlignment = False
        Me.xrlblTitle.Text = "TAX INVOICE"
        Me.xrlblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable6, Me.XrTable4, Me.xrtblAmount, Me.xrtblFooter, Me.XrTable5})
        Me.ReportFooter.Height = 403
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18})
        Me.XrTable3.Size = New System.Drawing.Size(800, 60)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellTotalQuantity, Me.xrcellTotalQuantityValue, Me.xrcellSubTotal, Me.xrcellSubTotalValue})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(800, 20)
        '
        'xrcellTotalQuantity
        '
        Me.xrcellTotalQuantity.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellTotalQuantity.BorderWidth = 1
        Me.xrcellTotalQuantity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTotalQuantity.Location = New System.Drawing.Point(0, 0)
        Me.xrcellTotalQuantity.Name = "xrcellTotalQuantity"
        Me.xrcellTotalQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalQuantity.Size = New System.Drawing.Size(275, 20)
        Me.xrcellTotalQuantity.StylePriority.UseBorders = False
        Me.xrcellTotalQuantity.StylePriority.UseBorderWidth = False
        Me.xrcellTotalQuantity.StylePriority.UseFont = False
        Me.xrcellTotalQuantity.StylePriority.UseTextAlignment = False
        Me.xrcellTotalQuantity.Text = "Total Quantity"
        Me.xrcellTotalQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellTotalQuantityValue
        '
        Me.xrcellTotalQuantityValue.Location = New System.Drawing.Point(275, 0)
        Me.xrcellTotalQuantityValue.Name = "xrcellTotalQuantityValue"
        Me.xrcellTotalQuantityValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalQuantityValue.Size = New System.Drawing.Size(107, 20)
        Me.xrcellTotalQuantityValue.StylePriority.UseTextAlignment = False
        Me.xrcellTotalQuantityValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellSubTotal
        '
        Me.xrcellSubTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellSubTotal.Location = New System.Drawing.Point(382, 0)
        Me.xrcellSubTotal.Name = "xrcellSubTotal"
        Me.xrcellSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSubTotal.Size = New System.Drawing.Size(326, 20)
        Me.xrcellSubTotal.StylePriority.UseFont = False
        Me.xrcellSubTotal.StylePriority.UseTextAlignment = False
        Me.xrcellSubTotal.Text = "Sub Total"
        Me.xrcellSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellSubTotalValue
        '
        Me.xrcellSubTotalValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellSubTotalValue.BorderWidth = 1
        Me.xrcellSubTotalValue.Location = New System.Drawing.Point(708, 0)
        Me.xrcellSubTotalValue.Name = "xrcellSubTotalValue"
        Me.xrcellSubTotalValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSubTotalValue.Size = New System.Drawing.Size(92, 20)
        Me.xrcellSubTotalValue.StylePriority.UseBorders = False
        Me.xrcellSubTotalValue.StylePriority.UseBorderWidth = False
        Me.xrcellSubTotalValue.StylePriority.UseTextAlignment = False
        Me.xrcellSubTotalValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellTotalMrp, Me.xrcellTotalMrpValue, Me.XrTableCell7})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(800, 20)
        '
        'xrcellTotalMrp
        '
        Me.xrcellTotalMrp.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellTotalMrp.BorderWidth = 1
        Me.xrcellTotalMrp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTotalMrp.Location = New System.Drawing.Point(0, 0)
        Me.xrcellTotalMrp.Name = "xrcellTotalMrp"
        Me.xrcellTotalMrp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalMrp.Size = New System.Drawing.Size(275, 20)
        Me.xrcellTotalMrp.StylePriority.UseBorders = False
        Me.xrcellTotalMrp.StylePriority.UseBorderWidth = False
        Me.xrcellTotalMrp.StylePriority.UseFont = False
        Me.xrcellTotalMrp.StylePriority.UseTextAlignment = False
        Me.xrcellTotalMrp.Text = "Total MRP"
        Me.xrcellTotalMrp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrcellTotalMrpValue
        '
        Me.xrcellTotalMrpValue.Location = New System.Drawing.Point(275, 0)
        Me.xrcellTotalMrpValue.Name = "xrcellTotalMrpValue"
        Me.xrcellTotalMrpValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalMrpValue.Size = New System.Drawing.Size(107, 20)
        Me.xrcellTotalMrpValue.StylePriority.UseTextAlignment = False
        Me.xrcellTotalMrpValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell7.BorderWidth = 1
        Me.XrTableCell7.Location = New System.Drawing.Point(382, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(418, 20)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseBorderWidth = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.BorderWidth = 1
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellTotalLineDis, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(800, 20)
        Me.XrTableRow18.StylePriority.UseBorders = False
        Me.XrTableRow18.StylePriority.UseBorderWidth = False
        '
        'xrcellTotalLineDis
        '
        Me.xrcellTotalLineDis.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellTotalLineDis.BorderWidth = 1
        Me.xrcellTotalLineDis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTotalLineDis.Location = New System.Drawing.Point(0, 0)
        Me.xrcellTotalLineDis.Name = "xrcellTotalLineDis"
        Me.xrcellTotalLineDis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTotalLineDis.Size = New System.Drawing.Size(275, 20)
        Me.xrcellTotalLineDis.StylePriority.UseBorders = False
        Me.xrcellTotalLineDis.StylePriority.UseBorderWidth = False
        Me.xrcellTotalLineDis.StylePriority.UseFont = False
        Me.xrcellTotalLineDis.StylePriority.UseTextAlignment = False
        Me.xrcellTotalLineDis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(275, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(107, 20)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell12.BorderWidth = 1
        Me.XrTableCell12.Location = New System.Drawing.Point(382, 0)
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(418, 20)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseBorderWidth = False
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(0, 60)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32})
        Me.XrTable6.Size = New System.Drawing.Size(508, 125)
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell16})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(508, 125)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell3.BorderWidth = 1
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(168, 125)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseBorderWidth = False
        Me.XrTableCell3.Text = vbCrLf
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(168, 0)
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(168, 125)
        Me.XrTableCell4.Text = vbCrLf
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(336, 0)
        Me.XrTableCell16.Multiline = True
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(172, 125)
        Me.XrTableCell16.Text = vbCrLf
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(516, 60)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20, Me.XrTableRow19, Me.XrTableRow21, Me.XrTableRow22, Me.XrTableRow23})
        Me.XrTable4.Size = New System.Drawing.Size(284, 125)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(284, 25)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(184, 25)
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell20.BorderWidth = 1
        Me.XrTableCell20.Location = New System.Drawing.Point(184, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseBorderWidth = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellTransportation, Me.xrcellTransportationValue})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(284, 25)
        '
        'xrcellTransportation
        '
        Me.xrcellTransportation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellTransportation.Location = New System.Drawing.Point(0, 0)
        Me.xrcellTransportation.Name = "xrcellTransportation"
        Me.xrcellTransportation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTransportation.Size = New System.Drawing.Size(184, 25)
        Me.xrcellTransportation.StylePriority.UseFont = False
        Me.xrcellTransportation.StylePriority.UseTextAlignment = False
        Me.xrcellTransportation.Text = "Transportation"
        Me.xrcellTransportation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellTransportationValue
        '
        Me.xrcellTransportationValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellTransportationValue.BorderWidth = 1
        Me.xrcellTransportationValue.Location = New System.Drawing.Point(184, 0)
        Me.xrcellTransportationValue.Name = "xrcellTransportationValue"
        Me.xrcellTransportationValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellTransportationValue.Size = New System.Drawing.Size(100, 25)
        Me.xrcellTransportationValue.StylePriority.UseBorders = False
        Me.xrcellTransportationValue.StylePriority.UseBorderWidth = False
        Me.xrcellTransportationValue.StylePriority.UseTextAlignment = False
        Me.xrcellTransportationValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellKNCST, Me.xrcellKNCSTValue})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(284, 25)
        '
        'xrcellKNCST
        '
        Me.xrcellKNCST.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellKNCST.Location = New System.Drawing.Point(0, 0)
        Me.xrcellKNCST.Name = "xrcellKNCST"
        Me.xrcellKNCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellKNCST.Size = New System.Drawing.Size(184, 25)
        Me.xrcellKNCST.StylePriority.UseFont = False
        Me.xrcellKNCST.StylePriority.UseTextAlignment = False
        Me.xrcellKNCST.Text = "Tax"
        Me.xrcellKNCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellKNCSTValue
        '
        Me.xrcellKNCSTValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellKNCSTValue.BorderWidth = 1
        Me.xrcellKNCSTValue.Location = New System.Drawing.Point(184, 0)
        Me.xrcellKNCSTValue.Name = "xrcellKNCSTValue"
        Me.xrcellKNCSTValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellKNCSTValue.Size = New System.Drawing.Size(100, 25)
        Me.xrcellKNCSTValue.StylePriority.UseBorders = False
        Me.xrcellKNCSTValue.StylePriority.UseBorderWidth = False
        Me.xrcellKNCSTValue.StylePriority.UseTextAlignment = False
        Me.xrcellKNCSTValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellRoundOff, Me.xrcellRoundoffValue})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(284, 25)
        '
        'xrcellRoundOff
        '
        Me.xrcellRoundOff.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellRoundOff.Location = New System.Drawing.Point(0, 0)
        Me.xrcellRoundOff.Name = "xrcellRoundOff"
        Me.xrcellRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellRoundOff.Size = New System.Drawing.Size(184, 25)
        Me.xrcellRoundOff.StylePriority.UseFont = False
        Me.xrcellRoundOff.StylePriority.UseTextAlignment = False
        Me.xrcellRoundOff.Text = "Round Off"
        Me.xrcellRoundOff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellRoundoffValue
        '
        Me.xrcellRoundoffValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellRoundoffValue.BorderWidth = 1
        Me.xrcellRoundoffValue.Location = New System.Drawing.Point(184, 0)
        Me.xrcellRoundoffValue.Name = "xrcellRoundoffValue"
        Me.xrcellRoundoffValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellRoundoffValue.Size = New System.Drawing.Size(100, 25)
        Me.xrcellRoundoffValue.StylePriority.UseBorders = False
        Me.xrcellRoundoffValue.StylePriority.UseBorderWidth = False
        Me.xrcellRoundoffValue.StylePriority.UseTextAlignment = False
        Me.xrcellRoundoffValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrGrossTotal, Me.xrcellGrossTotalValue})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(284, 25)
        '
        'xrGrossTotal
        '
        Me.xrGrossTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.xrGrossTotal.BorderWidth = 1
        Me.xrGrossTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrGrossTotal.Location = New System.Drawing.Point(0, 0)
        Me.xrGrossTotal.Name = "xrGrossTotal"
        Me.xrGrossTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrGrossTotal.Size = New System.Drawing.Size(184, 25)
        Me.xrGrossTotal.StylePriority.UseBorders = False
        Me.xrGrossTotal.StylePriority.UseBorderWidth = False
        Me.xrGrossTotal.StylePriority.UseFont = False
        Me.xrGrossTotal.StylePriority.UseTextAlignment = False
        Me.xrGrossTotal.Text = "Gross Total"
        Me.xrGrossTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellGrossTotalValue
        '
        Me.xrcellGrossTotalValue.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellGrossTotalValue.BorderWidth = 1
        Me.xrcellGrossTotalValue.Location = New System.Drawing.Point(184, 0)
        Me.xrcellGrossTotalValue.Name = "xrcellGrossTotalValue"
        Me.xrcellGrossTotalValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellGrossTotalValue.Size = New System.Drawing.Size(100, 25)
        Me.xrcellGrossTotalValue.StylePriority.UseBorders = False
        Me.xrcellGrossTotalValue.StylePriority.UseBorderWidth = False
        Me.xrcellGrossTotalValue.StylePriority.UseTextAlignment = False
        Me.xrcellGrossTotalValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrtblAmount
        '
        Me.xrtblAmount.Location = New System.Drawing.Point(0, 185)
        Me.xrtblAmount.Name = "xrtblAmount"
        Me.xrtblAmount.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24, Me.XrTableRow25})
        Me.xrtblAmount.Size = New System.Drawing.Size(800, 44)
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellSumInWords, Me.xrcellSumInWordsValue})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(800, 22)
        '
        'xrcellSumInWords
        '
        Me.xrcellSumInWords.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellSumInWords.BorderWidth = 1
        Me.xrcellSumInWords.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellSumInWords.Location = New System.Drawing.Point(0, 0)
        Me.xrcellSumInWords.Name = "xrcellSumInWords"
        Me.xrcellSumInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSumInWords.Size = New System.Drawing.Size(130, 22)
        Me.xrcellSumInWords.StylePriority.UseBorders = False
        Me.xrcellSumInWords.StylePriority.UseBorderWidth = False
        Me.xrcellSumInWords.StylePriority.UseFont = False
        Me.xrcellSumInWords.StylePriority.UseTextAlignment = False
        Me.xrcellSumInWords.Text = "SUM IN WORDS"
        Me.xrcellSumInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellSumInWordsValue
        '
        Me.xrcellSumInWordsValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellSumInWordsValue.BorderWidth = 1
        Me.xrcellSumInWordsValue.Location = New System.Drawing.Point(130, 0)
        Me.xrcellSumInWordsValue.Name = "xrcellSumInWordsValue"
        Me.xrcellSumInWordsValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSumInWordsValue.Size = New System.Drawing.Size(670, 22)
        Me.xrcellSumInWordsValue.StylePriority.UseBorders = False
        Me.xrcellSumInWordsValue.StylePriority.UseBorderWidth = False
        Me.xrcellSumInWordsValue.StylePriority.UseTextAlignment = False
        Me.xrcellSumInWordsValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellSalesAssociateName, Me.xrcellSalesValue})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(800, 22)
        '
        'xrcellSalesAssociateName
        '
        Me.xrcellSalesAssociateName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellSalesAssociateName.BorderWidth = 1
        Me.xrcellSalesAssociateName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellSalesAssociateName.Location = New System.Drawing.Point(0, 0)
        Me.xrcellSalesAssociateName.Name = "xrcellSalesAssociateName"
        Me.xrcellSalesAssociateName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSalesAssociateName.Size = New System.Drawing.Size(200, 22)
        Me.xrcellSalesAssociateName.StylePriority.UseBorders = False
        Me.xrcellSalesAssociateName.StylePriority.UseBorderWidth = False
        Me.xrcellSalesAssociateName.StylePriority.UseFont = False
        Me.xrcellSalesAssociateName.StylePriority.UseTextAlignment = False
        Me.xrcellSalesAssociateName.Text = "SALES ASSOCIATE NAME"
        Me.xrcellSalesAssociateName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellSalesValue
        '
        Me.xrcellSalesValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.xrcellSalesValue.BorderWidth = 1
        Me.xrcellSalesValue.Location = New System.Drawing.Point(200, 0)
        Me.xrcellSalesValue.Name = "xrcellSalesValue"
        Me.xrcellSalesValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellSalesValue.Size = New System.Drawing.Size(600, 22)
        Me.xrcellSalesValue.StylePriority.UseBorders = False
        Me.xrcellSalesValue.StylePriority.UseBorderWidth = False
        Me.xrcellSalesValue.StylePriority.UseTextAlignment = False
        Me.xrcellSalesValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrtblFooter
        '
        Me.xrtblFooter.BorderWidth = 1
        Me.xrtblFooter.Location = New System.Drawing.Point(0, 229)
        Me.xrtblFooter.Name = "xrtblFooter"
        Me.xrtblFooter.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow27, Me.XrTableRow28, Me.XrTableRow29, Me.XrTableRow30})
        Me.xrtblFooter.Size = New System.Drawing.Size(800, 120)
        Me.xrtblFooter.StylePriority.UseBorders = False
        Me.xrtblFooter.StylePriority.UseBorderWidth = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.xrcellFooterRight})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(516, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "REMARKS"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrcellFooterRight
        '
        Me.xrcellFooterRight.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.xrcellFooterRight.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellFooterRight.Location = New System.Drawing.Point(516, 0)
        Me.xrcellFooterRight.Name = "xrcellFooterRight"
        Me.xrcellFooterRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellFooterRight.Size = New System.Drawing.Size(284, 25)
        Me.xrcellFooterRight.StylePriority.UseBorders = False
        Me.xrcellFooterRight.StylePriority.UseFont = False
        Me.xrcellFooterRight.StylePriority.UseTextAlignment = False
        Me.xrcellFooterRight.Text = "FOR MIVORO PRIVATE LIMITED"
        Me.xrcellFooterRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellFooterLeftCnt, Me.XrTableCell6})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(800, 35)
        '
        'xrcellFooterLeftCnt
        '
        Me.xrcellFooterLeftCnt.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellFooterLeftCnt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellFooterLeftCnt.Location = New System.Drawing.Point(0, 0)
        Me.xrcellFooterLeftCnt.Name = "xrcellFooterLeftCnt"
        Me.xrcellFooterLeftCnt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellFooterLeftCnt.Size = New System.Drawing.Size(442, 35)
        Me.xrcellFooterLeftCnt.StylePriority.UseBorders = False
        Me.xrcellFooterLeftCnt.StylePriority.UseFont = False
        Me.xrcellFooterLeftCnt.StylePriority.UseTextAlignment = False
        Me.xrcellFooterLeftCnt.Text = "THIS SHIPMENT COVERS UNDER ORIENTAL INSURANCE POLICY CO LTD.   POLICY NUMBER : 42" & _
            "3101/21/2013/148"
        Me.xrcellFooterLeftCnt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell6.Location = New System.Drawing.Point(442, 0)
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(358, 35)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = vbCrLf
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellDocumentRemarks, Me.XrTableCell5})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(800, 20)
        '
        'xrcellDocumentRemarks
        '
        Me.xrcellDocumentRemarks.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.xrcellDocumentRemarks.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellDocumentRemarks.Location = New System.Drawing.Point(0, 0)
        Me.xrcellDocumentRemarks.Name = "xrcellDocumentRemarks"
        Me.xrcellDocumentRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellDocumentRemarks.Size = New System.Drawing.Size(516, 20)
        Me.xrcellDocumentRemarks.StylePriority.UseBorders = False
        Me.xrcellDocumentRemarks.StylePriority.UseFont = False
        Me.xrcellDocumentRemarks.StylePriority.UseTextAlignment = False
        Me.xrcellDocumentRemarks.Text = "DOCUMENT REMARKS"
        Me.xrcellDocumentRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell5.Location = New System.Drawing.Point(516, 0)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(284, 20)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell13})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(800, 15)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(516, 15)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell13.Location = New System.Drawing.Point(516, 0)
        Me.XrTableCell13.Multiline = True
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(284, 15)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell15})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Left _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(516, 25)
        Me.XrTableCell14.StylePriority.UseBorders = False
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.Right _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell15.Location = New System.Drawing.Point(516, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(284, 25)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "AUTHORIZED SIGNATORY"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable5
        '
        Me.XrTable5.Location = New System.Drawing.Point(0, 349)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable5.Size = New System.Drawing.Size(800, 20)
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrcellEndLeft, Me.xrcellEndRight})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(800, 20)
        '
        'xrcellEndLeft
        '
        Me.xrcellEndLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellEndLeft.Location = New System.Drawing.Point(0, 0)
        Me.xrcellEndLeft.Name = "xrcellEndLeft"
        Me.xrcellEndLeft.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellEndLeft.Size = New System.Drawing.Size(689, 20)
        Me.xrcellEndLeft.StylePriority.UseFont = False
        Me.xrcellEndLeft.StylePriority.UseTextAlignment = False
        Me.xrcellEndLeft.Text = "ALL DISPUTES ARE SUBJECT TO EXCLUSIVE TO BANGALORE JURISDICTION"
        Me.xrcellEndLeft.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrcellEndRight
        '
        Me.xrcellEndRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcellEndRight.Location = New System.Drawing.Point(689, 0)
        Me.xrcellEndRight.Name = "xrcellEndRight"
        Me.xrcellEndRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcellEndRight.Size = New System.Drawing.Size(111, 20)
        Me.xrcellEndRight.StylePriority.UseFont = False
        Me.xrcellEndRight.StylePriority.UseTextAlignment = False
        Me.xrcellEndRight.Text = "E & O.E"
        Me.xrcellEndRight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MivoRoXtra
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.BorderColor = System.Drawing.Color.Black
        Me.BorderWidth = 2
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(20, 28, 20, 30)
        Me.PageHeight = 1200
        Me.PageWidth = 927
        Me.PaperKind = System.Drawing.Printing.PaperKind.LetterExtraTransverse
        Me.Version = "8.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblDetailsHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblBillToAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblBillTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblStoreDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtblFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
