<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MivoRoXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents xrlblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtblBillToAddress As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellBillToAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellShipToAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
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
    Friend WithEvents xrcellStoreBrandName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTotalQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTotalQuantityValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSubTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSubTotalValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTotalMrp As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTotalMrpValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTotalLineDis As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellTransportation As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTransportationValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellKNCST As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellKNCSTValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellRoundOff As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellRoundoffValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrGrossTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellGrossTotalValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtblAmount As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow24 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellSumInWords As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSumInWordsValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellSalesAssociateName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellSalesValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrtblFooter As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellFooterRight As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow27 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellFooterLeftCnt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellDocumentRemarks As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellEndLeft As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellEndRight As DevExpress.XtraReports.UI.XRTableCell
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
    Friend WithEvents xrcellTin As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow33 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellCountryValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow34 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow37 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellA1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow35 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellA2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow36 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellA3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow38 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellPh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellCst As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellCstvalue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents xrcellTinValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow39 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrcellCountry As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
End Class
