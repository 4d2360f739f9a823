' Builds a filled invoice report for one bill by reading its header, optional customer, line items
' and store details from the database and copying them into the cells of a MivoRoXtra report.
' CreatePrint does all the work. It opens a connection, loads SaleInfo for the bill, gathers XML
' fragments into one DataSet, fills the store, bill-to and ship-to blocks, binds the product rows
' and fills the totals. CreateCaAddress and CreateCaAddressFromSI rebuild one address block
' afterwards from the DtSet, SI and RPrint fields that CreatePrint left behind, so they need
' CreatePrint to have run first on the same instance.
Imports System.IO
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren.Web.Help
Imports System.Data.Common
Imports System.Text

Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid

''' <summary>
''' Builds the laser-printed sales invoice for one bill, identified by store, date, series and
''' number. It returns a filled MivoRoXtra report with bill-to and ship-to blocks.
''' </summary>
Public Class TelleTec : Implements Shopaid.Interfaces.IBillPrint

#Region "From : Interface"
    ''' <summary>
    ''' Backing fields for the IBillPrint properties. CreatePrint reads the store code, transaction
    ''' date, series and number to find the bill, so callers set these before calling it.
    ''' </summary>
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_FilePath As String
    Private Print_Mode As String

    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property [Type]() As String Implements Shopaid.Interfaces.IBillPrint.[Type]
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Public Property FilePath() As String Implements Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property Mode() As String Implements Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

#End Region
#Region "From : Variable Declaration Section"
    ''' <summary>
    ''' Instance fields shared by CreatePrint and the two address methods. CreatePrint assigns them,
    ''' and the address methods later read DtSet, RPrint, TempDataBuilder and Errchk.
    ''' </summary>
    Dim Con As DbConnection
    Dim DtSet As DataSet
    Dim DtSetProduct As DataSet
    Dim TempData As String
    Dim TempDataBuilder As StringBuilder
    Dim StringRdr As StringReader
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Stage marker that CreatePrint raises as it goes; the catch block appends it to the error
    ''' message so a failure reports how far the build got.
    ''' </summary>
    Dim Errchk As Double
    Dim RPrint As MivoRoXtra
    ''' <summary>
    ''' Format string from Helper.GetPrecision4Reports, applied to the money columns of the product
    ''' bindings.
    ''' </summary>
    Dim Precison4XRpt As String
#End Region

    ''' <summary>
    ''' Sale data loaded with the same bill filter. Its TextFeedBack and CAddress1 to CAddress3
    ''' values override or add to the customer address fields.
    ''' </summary>
    Private SI As SaleInfo

    ''' <summary>
    ''' Builds and returns the report, or throws ApplicationException with the last stage number.
    ''' The Finally block closes the connection and releases the shared buffers whether or not it
    ''' succeeds.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IBillPrint.CreatePrint
        Try
            Dim strWhere As String
            Dim drNew As DataRow
            Dim productlistcount As Integer
            Dim Transportation As Double
            Dim Subtotal As Double
            Dim ProductReader As StringReader
            Dim addressfeedback As String
            Dim ShipToFeedBack As String
            Dim addressarray As String()
            Dim ShipToAddressArray As String()
            Dim RowDt As DataRow

            Errchk = 1

            Con = Helper.GetConnection()
            ' The helper may hand back a connection that is already open, so Open is only called
            ' when it is not.
            If Con.State <> ConnectionState.Open Then Con.Open()
            Errchk = 2
            ' Named parameters that both BillPrintHelper calls use to locate the header and detail
            ' rows of the bill.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            ' Filter passed to SaleInfo. The series is wrapped in quotes with each apostrophe
            ' doubled so it stays inside the quoted literal. Number and store code go in unquoted
            ' as plain integers.
            strWhere = "BillDate='" & Print_TransactionDate.ToString("yyy-MM-dd") & "' AND BillSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' AND BillNumber=" & Print_TransactionNumber.ToString & " AND StoreCode=" & Print_StoreCode.ToString

            SI = New SaleInfo(strWhere, Con)

            Errchk = 3
            TempDataBuilder = New StringBuilder
            ' The helper returns the literal "No Record Found" when the bill header is missing;
            ' that becomes an "Invalid Header" error at stage 3.
            TempData = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            If TempData = "No Record Found" Then Throw New ApplicationException("Invalid Header")

            DtSet = New DataSet
            TempDataBuilder.Append(TempData)
            StringRdr = New StringReader(TempData)
            ' This first DataSet holds only the header XML, so Tables(0) below is the bill header
            ' row used to decide whether customer details are needed.
            DtSet.ReadXml(StringRdr)

            Errchk = 4
            ' Customer details are fetched only when the header carries a real customer code, that
            ' is one other than "0" and not empty. Walk-in bills skip the customer XML, and with
            ' it the Customer table.
            If (DtSet.Tables(0).Rows(0).Item("CustomerCode") <> "0" AndAlso DtSet.Tables(0).Rows(0).Item("CustomerCode") <> "" AndAlso DtSet.Tables(0).Rows(0).Item("CustomerCode") IsNot Nothing) = True Then
                TempData = Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CStr(DtSet.Tables(0).Rows(0).Item("CustomerCode")))
                ' The stored procedure's text must contain a CustomerDetails element; anything
                ' else stops the build at stage 4.
                If TempData.Contains("<CustomerDetails>") = False Then Throw New ApplicationException("Invalid Store Data")
                TempDataBuilder.Append(TempData)
            End If

            Errchk = 5
            TempData = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)
            If TempData = "No Record Found" Then Throw New ApplicationException("Invalid Detail")

            Errchk = 5.1
            ' Line items are parsed into their own DataSet, which later becomes the report's data
            ' source. The same XML is also added to the combined builder.
            ProductReader = New StringReader(TempData)
            DtSetProduct = New DataSet
            DtSetProduct.ReadXml(ProductReader)

            TempDataBuilder.Append(TempData)
            ' Wrapping in a Data element gives the header, customer and detail fragments a single
            ' root so ReadXml can parse them together.
            TempDataBuilder.Insert(0, "<Data>")
            TempDataBuilder.Append("</Data>")
            StringRdr = New StringReader(TempDataBuilder.ToString)

            Errchk = 6
            TempData = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Print_StoreCode))
            ' The store details must contain a StoreDetails element, or the build stops at stage
            ' 6.
            If TempData.Contains("<StoreDetails>") = False Then Throw New ApplicationException("Invalid Supplier Data")
            TempDataBuilder.Append(TempData)
            ' Second wrap: the text becomes a Data root around the first Data block and the store
            ' fragment. The re-read DtSet then exposes the BillHeader, Customer and Store tables
            ' used below.
            TempDataBuilder.Insert(0, "<Data>")
            TempDataBuilder.Append("</Data>")
            StringRdr = New StringReader(TempDataBuilder.ToString)
            DtSet = New DataSet
            DtSet.ReadXml(StringRdr)

            TempData = ""
            ' The builder is emptied here so it can be reused to assemble the multi-line address
            ' blocks.
            TempDataBuilder = New StringBuilder
            Precison4XRpt = Helper.GetPrecision4Reports()
            Me.RPrint = New MivoRoXtra

            Errchk = 7
            ' Each store field is copied only when it is non-empty, so blank values leave the
            ' report's designed default text in the cell.
            If (DtSet.Tables("Store").Rows(0).Item("StoreBrandName") <> "") = True Then
                Me.RPrint.xrcellStoreBrandName.Text = CStr(DtSet.Tables("Store").Rows(0).Item("StoreBrandName"))
            End If

            If (DtSet.Tables("Store").Rows(0).Item("Address1") <> "") = True Then
                Me.RPrint.xrcellA1.Text = CStr(DtSet.Tables("Store").Rows(0).Item("Address1"))
            End If
            Errchk = 8
            If (DtSet.Tables("Store").Rows(0).Item("Address2") <> "") = True Then
                Me.RPrint.xrcellA2.Text = CStr(DtSet.Tables("Store").Rows(0).Item("Address2"))
            End If
            TempDataBuilder.Append(ControlChars.CrLf)
            ' Uses And, so all three parts are evaluated. The third address line is set only when
            ' address, city and pincode are all non-empty, giving for example "X,Y - Z".
            If (DtSet.Tables("Store").Rows(0).Item("Address3") <> "" And DtSet.Tables("Store").Rows(0).Item("CityName") <> "" And DtSet.Tables("Store").Rows(0).Item("Pincode") <> "") = True Then
                Me.RPrint.xrcellA3.Text = DtSet.Tables("Store").Rows(0).Item("Address3") & "," & DtSet.Tables("Store").Rows(0).Item("CityName") & " - " & DtSet.Tables("Store").Rows(0).Item("Pincode")
            End If
            Errchk = 9
            If (DtSet.Tables("Store").Rows(0).Item("CountryName") <> "") = True Then
                Me.RPrint.xrcellCountryValue.Text = CStr(DtSet.Tables("Store").Rows(0).Item("CountryName"))
            End If
            If (DtSet.Tables("Store").Rows(0).Item("Mobile") <> "") = True Then
                Me.RPrint.xrcellPh.Text = CStr(DtSet.Tables("Store").Rows(0).Item("Mobile"))
            End If
            Errchk = 10
            If (DtSet.Tables("Store").Rows(0).Item("DLNumber") <> "") = True Then
                Me.RPrint.xrcellCstvalue.Text = CStr(DtSet.Tables("Store").Rows(0).Item("DLNumber"))
            End If
            If (DtSet.Tables("Store").Rows(0).Item("TINNumber") <> "") = True Then
                Me.RPrint.xrcellTinValue.Text = CStr(DtSet.Tables("Store").Rows(0).Item("TINNumber"))
            End If

            ' The invoice number is the series text followed directly by the number, so series "A"
            ' and number 12 print as "A12". The date shows day, abbreviated month name and
            ' four-digit year.
            Me.RPrint.xrcellInvoiceNoValue.Text = Print_TransactionSeries & CStr(Print_TransactionNumber)
            Me.RPrint.xrcellInvoiceDateValue.Text = Print_TransactionDate.ToString("dd/MMM/yyyy")
            ' The bill-to block is built only for a customer bill. For a walk-in bill the bill-to
            ' text and TIN cells keep their designed defaults.
            If (DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "0" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") IsNot Nothing) = True Then
                TempDataBuilder = New StringBuilder
                Errchk = 11
                addressfeedback = Me.SI.TextFeedBack
                ' The feedback text is split on the pipe character. Fields 3 to 6 become address
                ' lines, and field 2 becomes the phone line with a "T :" prefix.
                If addressfeedback IsNot Nothing Then addressarray = addressfeedback.Split("|".ToCharArray)
                If addressfeedback IsNot Nothing Then
                    ' Indexing up to field 6 needs at least seven fields; a shorter feedback
                    ' string raises an exception that is reported at stage 11.
                    If addressarray IsNot Nothing AndAlso addressarray(3) <> "" Then
                        TempDataBuilder.Append(addressarray(3))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    If addressarray IsNot Nothing AndAlso addressarray(4) <> "" Then
                        TempDataBuilder.Append(addressarray(4))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    If addressarray IsNot Nothing AndAlso addressarray(5) <> "" Then
                        TempDataBuilder.Append(addressarray(5))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    If addressarray IsNot Nothing AndAlso addressarray(6) <> "" Then
                        TempDataBuilder.Append(addressarray(6))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    If addressarray IsNot Nothing AndAlso addressarray(2) <> "" Then
                        TempDataBuilder.Append("T :" & addressarray(2))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                Else

                    If (DtSet.Tables("Customer").Rows(0).Item("CustomerName") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CustomerName"))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If

                    If (DtSet.Tables("Customer").Rows(0).Item("CAAddress1") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress1"))
                        TempDataBuilder.Append(",")
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If

                    If (DtSet.Tables("Customer").Rows(0).Item("CAAddress2") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress2"))
                        TempDataBuilder.Append(",")
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    Errchk = 12
                    If (DtSet.Tables("Customer").Rows(0).Item("CAAddress3") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress3"))
                    End If
                    ' This line break is added even when the third address line is empty, so the
                    ' city line always starts on its own line.
                    TempDataBuilder.Append(ControlChars.CrLf)
                    ' City and pincode print as "city - pincode" when both are present. If only
                    ' the city is present it prints alone, and if the city is blank the pincode is
                    ' dropped.
                    If (DtSet.Tables("Customer").Rows(0).Item("CACityName") <> "" And DtSet.Tables("Customer").Rows(0).Item("CAPinCode") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CACityName") & " - " & DtSet.Tables("Customer").Rows(0).Item("CAPinCode"))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    ElseIf (DtSet.Tables("Customer").Rows(0).Item("CACityName") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CACityName"))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                    Errchk = 13
                    If (DtSet.Tables("Customer").Rows(0).Item("CAMobile") <> "") = True Then
                        TempDataBuilder.Append("T :" & DtSet.Tables("Customer").Rows(0).Item("CAMobile"))
                    End If

                End If
                Me.RPrint.xrcellBillToAddress.Text = TempDataBuilder.ToString
                ' Emptied after its text is copied so the ship-to block below starts from nothing.
                TempDataBuilder.Remove(0, TempDataBuilder.Length)
                Me.RPrint.xrcellTin.Text = CStr(DtSet.Tables("Customer").Rows(0).Item("TINNumber"))
            End If

            ' The ship-to block uses the same customer test as the bill-to block. Feedback field 0
            ' replaces the customer name, and field 1 replaces the DAMobile phone.
            If (DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "0" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") IsNot Nothing) = True Then
                TempDataBuilder = New StringBuilder
                Errchk = 14
                ShipToFeedBack = Me.SI.TextFeedBack
                If ShipToFeedBack IsNot Nothing Then ShipToAddressArray = ShipToFeedBack.Split("|".ToCharArray)
                If ShipToFeedBack IsNot Nothing AndAlso ShipToAddressArray(0) <> "" Then
                    TempDataBuilder.Append(ShipToAddressArray(0))
                    TempDataBuilder.Append(ControlChars.CrLf)
                Else
                    If (DtSet.Tables("Customer").Rows(0).Item("CustomerName") <> "") = True Then
                        TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CustomerName"))
                        TempDataBuilder.Append(ControlChars.CrLf)
                    End If
                End If

                ' Ship-to address lines always come from SaleInfo's CAddress values, whether or
                ' not feedback text exists. Each non-empty line is followed by a comma and a line
                ' break.
                If Me.SI.CAddress1 IsNot Nothing AndAlso Me.SI.CAddress1.ToString <> "" Then
                    TempDataBuilder.Append(Me.SI.CAddress1.ToString)
                    TempDataBuilder.Append(",")
                    TempDataBuilder.Append(ControlChars.CrLf)
                End If

                Errchk = 14.1
                If Me.SI.CAddress2 IsNot Nothing AndAlso Me.SI.CAddress2.ToString <> "" Then
                    TempDataBuilder.Append(Me.SI.CAddress2.ToString)
                    TempDataBuilder.Append(",")
                    TempDataBuilder.Append(ControlChars.CrLf)
                End If

                Errchk = 15
                If Me.SI.CAddress3 IsNot Nothing AndAlso Me.SI.CAddress3.ToString <> "" Then
                    TempDataBuilder.Append(Me.SI.CAddress3.ToString)
                End If
                ' The line break comes after the optional third address line, so the phone always
                ' lands on a new line.
                TempDataBuilder.Append(ControlChars.CrLf)
                If ShipToFeedBack IsNot Nothing AndAlso ShipToAddressArray(1) <> "" Then
                    TempDataBuilder.Append("T : " & ShipToAddressArray(1))
                Else
                    If (DtSet.Tables("Customer").Rows(0).Item("DAMobile") <> "") = True Then
                        TempDataBuilder.Append("T : " & DtSet.Tables("Customer").Rows(0).Item("DAMobile"))
                    End If
                End If
                Me.RPrint.xrcellShipToAddress.Text = TempDataBuilder.ToString
                TempDataBuilder.Remove(0, TempDataBuilder.Length)
                Me.RPrint.xrcellTin1.Text = CStr(DtSet.Tables("Customer").Rows(0).Item("TINNumber"))
            End If

            ' Pads the product table with blank rows up to five, so the detail band prints at
            ' least five lines. With 2 products, the loop runs 1 To 3 and adds 3 empty rows; with
            ' 5 or more, nothing is added.
            productlistcount = DtSetProduct.Tables("Product").Rows.Count
            If productlistcount < 5 Then
                For count1 As Integer = 1 To 5 - productlistcount
                    drNew = DtSetProduct.Tables("Product").NewRow()
                    DtSetProduct.Tables("Product").Rows.Add(drNew)
                Next
            End If
            ' Commits the padded rows so the table and DataSet hold them as unchanged rows before
            ' binding.
            DtSetProduct.Tables("Product").AcceptChanges()
            DtSetProduct.AcceptChanges()
            Errchk = 17
            ' The detail band repeats once per Product row, including the blank padding rows,
            ' which print as empty lines.
            RPrint.DataSource = DtSetProduct
            RPrint.DataMember = "Product"

            Transportation = 0.0
            Subtotal = 0.0
            ' Each cell is bound to a Product column. Discount, MRP and both rate and total (which
            ' share GrossAmount) use the report precision format, while code, name, quantity and
            ' tax print as they are.
            RPrint.xrcellCodeValue.DataBindings.Add("Text", DtSetProduct, "Product.AlternateProductCodes")
            RPrint.xrcellDescriptionValue.DataBindings.Add("Text", DtSetProduct, "Product.ProductName")
            RPrint.xrcellQtyValue.DataBindings.Add("Text", DtSetProduct, "Product.Quantity")
            RPrint.xrcellDisValue.DataBindings.Add("Text", DtSetProduct, "Product.OverallDiscountAmt", Precison4XRpt)
            RPrint.xrcellMRPValue.DataBindings.Add("Text", DtSetProduct, "Product.MRP", Precison4XRpt)
            RPrint.xrcellRateValue.DataBindings.Add("Text", DtSetProduct, "Product.GrossAmount", Precison4XRpt)
            RPrint.xrcellTaxValue.DataBindings.Add("Text", DtSetProduct, "Product.Tax")
            RPrint.xrcellTotalAmtValue.DataBindings.Add("Text", DtSetProduct, "Product.GrossAmount", Precison4XRpt)

            ' Puts a "0.00" placeholder in the discount cell when its Text is blank at this point.
            If RPrint.xrcellDisValue.Text.Trim = "" Then RPrint.xrcellDisValue.Text = "0.00"

            Errchk = 18
            ' The subtotal adds GrossAmount over the rows of the product set's first table. DBNull
            ' values, such as those in the padding rows, are skipped, so 120.5 and 79.5 plus three
            ' blank rows give 200.
            For Each RowDt In DtSetProduct.Tables(0).Rows
                If RowDt.Item("GrossAmount") IsNot DBNull.Value Then Subtotal += Convert.ToDouble(RowDt.Item("GrossAmount"))
            Next
            ' Transportation is the header's other debit plus other credit, so 50 and 20 give 70.
            ' The FIXED format then prints it with two decimals as "70.00".
            Transportation += Convert.ToDouble(DtSet.Tables("BillHeader").Rows(0).Item("OtherDebit")) + Convert.ToDouble(DtSet.Tables("BillHeader").Rows(0).Item("otherCredit"))
            Me.RPrint.xrcellTransportationValue.Text = Format(Transportation, "FIXED")

            Me.RPrint.xrcellKNCSTValue.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("TotalVAT"))

            ' A null round-off value prints as "0.00"; otherwise the stored value is shown as text
            ' with its own formatting.
            If DtSet.Tables("BillHeader").Rows(0).Item("ROD") Is DBNull.Value Then
                Me.RPrint.xrcellRoundoffValue.Text = "0.00"
            Else
                Me.RPrint.xrcellRoundoffValue.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("ROD"))
            End If

            ' The gross total comes from the header's BillAmount, not from the computed subtotal,
            ' so the two cells can differ by charges and round-off.
            Me.RPrint.xrcellGrossTotalValue.Text = Format(DtSet.Tables("BillHeader").Rows(0).Item("BillAmount"), "FIXED")
            Me.RPrint.xrcellSubTotalValue.Text = Format(Subtotal, "FIXED")
            Me.RPrint.xrcellTotalQuantityValue.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("TotalQuantity"))
            Me.RPrint.xrcellTotalMrpValue.Text = Format(DtSet.Tables("BillHeader").Rows(0).Item("MRPValue"), "FIXED")
            Me.RPrint.xrcellSalesValue.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("SalesmanName"))
            Errchk = 19

            ' The amount in words is produced from the header's BillAmount converted to text.
            Me.RPrint.xrcellSumInWordsValue.Text = Helper.AmountInWords(CStr(DtSet.Tables("BillHeader").Rows(0).Item("BillAmount")))

            ' The reference cell shows the reference series when it is non-empty and falls back to
            ' the manual bill number otherwise.
            If DtSet.Tables("BillHeader").Rows(0).Item("ReferenceSeries") <> "" = True Then
                Me.RPrint.XrTableCell10.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("ReferenceSeries"))
            Else
                Me.RPrint.XrTableCell10.Text = CStr(DtSet.Tables("BillHeader").Rows(0).Item("ManualBillNumber"))
            End If

            Return RPrint

        Catch ex As Exception
            ' Any failure, including the validation errors thrown above, is rethrown with its
            ' message and the stage marker. For example, a failure after stage 5.1 ends in "ErrChk
            ' : 5.1".
            Throw New ApplicationException(ex.Message & " ErrChk : " & CStr(Errchk))
        Finally
            ' Cleanup runs after both success and failure. The returned report keeps DtSetProduct
            ' as its data source, and that set is not released here.
            If Con IsNot Nothing Then Con.Close()
            If DtSet IsNot Nothing Then DtSet.Dispose()
            If ParamTable IsNot Nothing Then ParamTable.Clear()
            If StringRdr IsNot Nothing Then StringRdr.Dispose()
            TempDataBuilder = Nothing
            TempData = Nothing
            ParamTable = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the ship-to block from the Customer table's CA fields and overwrites the ship-to
    ''' text and TIN cells that CreatePrint filled. It reads the DtSet and RPrint fields, so it
    ''' needs CreatePrint to have run on this instance, and it returns Nothing.
    ''' </summary>
    Public Function CreateCaAddress() As Object
        If (DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "0" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") IsNot Nothing) = True Then
            TempDataBuilder = New StringBuilder
            ' Unlike the blocks in CreatePrint, this block starts with an empty line and puts a
            ' comma after the third address line.
            TempDataBuilder.Append(ControlChars.CrLf)
            Errchk = 14
            If (DtSet.Tables("Customer").Rows(0).Item("CustomerName") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CustomerName"))
                TempDataBuilder.Append(ControlChars.CrLf)
            End If

            If (DtSet.Tables("Customer").Rows(0).Item("CAAddress1") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress1"))
                TempDataBuilder.Append(ControlChars.CrLf)
            End If

            If (DtSet.Tables("Customer").Rows(0).Item("CAAddress2") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress2"))
                TempDataBuilder.Append(",")
                TempDataBuilder.Append(ControlChars.CrLf)
            End If
            Errchk = 15
            If (DtSet.Tables("Customer").Rows(0).Item("CAAddress3") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CAAddress3"))
                TempDataBuilder.Append(",")
                TempDataBuilder.Append(ControlChars.CrLf)
            End If
            If (DtSet.Tables("Customer").Rows(0).Item("CACityName") <> "" And DtSet.Tables("Customer").Rows(0).Item("CAPinCode") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CACityName") & " - " & DtSet.Tables("Customer").Rows(0).Item("CAPinCode"))
                TempDataBuilder.Append(ControlChars.CrLf)
            ElseIf (DtSet.Tables("Customer").Rows(0).Item("CACityName") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CACityName"))
                TempDataBuilder.Append(ControlChars.CrLf)
            End If
            Errchk = 16
            If (DtSet.Tables("Customer").Rows(0).Item("CAMobile") <> "") = True Then
                TempDataBuilder.Append("T : " & DtSet.Tables("Customer").Rows(0).Item("CAMobile"))
            End If
            Me.RPrint.xrcellShipToAddress.Text = TempDataBuilder.ToString
            TempDataBuilder.Remove(0, TempDataBuilder.Length)
            Me.RPrint.xrcellTin1.Text = CStr(DtSet.Tables("Customer").Rows(0).Item("TINNumber"))
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the bill-to block from the customer name, SaleInfo's CAddress lines and the
    ''' DAMobile phone, overwriting the bill-to text and TIN cells. It depends on the DtSet, SI and
    ''' RPrint fields that CreatePrint set, and it returns Nothing.
    ''' </summary>
    Public Function CreateCaAddressFromSI() As Object
        If (DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "0" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") <> "" AndAlso DtSet.Tables("BillHeader").Rows(0).Item("CustomerCode") IsNot Nothing) = True Then
            TempDataBuilder = New StringBuilder
            Errchk = 14
            If (DtSet.Tables("Customer").Rows(0).Item("CustomerName") <> "") = True Then
                TempDataBuilder.Append(DtSet.Tables("Customer").Rows(0).Item("CustomerName"))
                TempDataBuilder.Append(ControlChars.CrLf)
            End If

            If Me.SI.CAddress1 IsNot Nothing AndAlso Me.SI.CAddress1.ToString <> "" Then
                TempDataBuilder.Append(Me.SI.CAddress1.ToString)
                TempDataBuilder.Append(",")
                TempDataBuilder.Append(ControlChars.CrLf)
            End If

            Errchk = 14.1
            If Me.SI.CAddress2 IsNot Nothing AndAlso Me.SI.CAddress2.ToString <> "" Then
                TempDataBuilder.Append(Me.SI.CAddress2.ToString)
                TempDataBuilder.Append(",")
                TempDataBuilder.Append(ControlChars.CrLf)
            End If

            Errchk = 15
            If Me.SI.CAddress3 IsNot Nothing AndAlso Me.SI.CAddress3.ToString <> "" Then
                TempDataBuilder.Append(Me.SI.CAddress3.ToString)
            End If
            ' As in CreatePrint, the line break follows the optional third address line so the
            ' phone starts on its own line.
            TempDataBuilder.Append(ControlChars.CrLf)
            If (DtSet.Tables("Customer").Rows(0).Item("DAMobile") <> "") = True Then
                TempDataBuilder.Append("T : " & DtSet.Tables("Customer").Rows(0).Item("DAMobile"))
            End If

            Me.RPrint.xrcellBillToAddress.Text = TempDataBuilder.ToString
            TempDataBuilder.Remove(0, TempDataBuilder.Length)
            Me.RPrint.xrcellTin.Text = CStr(DtSet.Tables("Customer").Rows(0).Item("TINNumber"))
        End If
    End Function

    ''' <summary>
    ''' Leaves all shared fields unset; CreatePrint fills them, which is why the address methods
    ''' must run after it.
    ''' </summary>
    Public Sub New()
        Con = Nothing
        DtSet = Nothing
        DtSetProduct = Nothing
        TempDataBuilder = Nothing
        StringRdr = Nothing
        ParamTable = Nothing
        RPrint = Nothing
    End Sub
End Class
