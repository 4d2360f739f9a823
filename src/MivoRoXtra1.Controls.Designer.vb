Imports DevExpress.XtraReports.UI

Partial Public Class MivoRoXtra1
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents xrtblDetailsHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDis As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTotalAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtblBillToAddress As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellBillToAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellShipToAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTin As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTin1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtblBillTo As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellBillTo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellShipTo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellInvoiceNoValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellInvoiceDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellInvoiceDateValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellBuyerOrderNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellBuyerOrderNoValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellDespatchedThrough As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDespatchedThroughValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellDespatchDocNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDespatchDocNoValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellDespatchDocDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDespatchDocDateValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtblStoreDetails As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellSubAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrlblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellCodeValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDescriptionValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellQtyValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellMRPValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellDisValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellRateValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTaxValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTotalAmtValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTotalQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTotalQuantityValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSubTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSubTotalValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow

#End Region

End Class
