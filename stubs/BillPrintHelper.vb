' Small working replacement of the point-of-sale program's bill print library (not here):
' reads a bill's header and lines from the shop database and returns them as XML.
Imports System.Xml

Namespace Fennoren.Web.Util4BillPrint

    Public Class BillPrintHelper

        Private Shared ReadOnly HeaderColumns As String() = {"CustomerCode", "OtherDebit", "OtherCredit", "TotalVAT", "ROD", "BillAmount", "TotalQuantity", "MRPValue", "SalesmanName", "ReferenceSeries", "ManualBillNumber"}
        Private Shared ReadOnly DetailColumns As String() = {"AlternateProductCodes", "ProductName", "Quantity", "OverallDiscountAmt", "MRP", "GrossAmount", "Tax"}

        ''' <summary>The bill's header as one BillHeader element, or "No Record Found".</summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal decimals As Integer) As String
            Return ReadBill(connection, parameters, decimals, "billheader", "storecode", HeaderColumns, "BillCopyHeader", "BillHeader")
        End Function

        ''' <summary>The bill's lines as Product elements, or "No Record Found".</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal decimals As Integer) As String
            Return ReadBill(connection, parameters, decimals, "billline", "lineno", DetailColumns, "BillCopyDetail", "Product")
        End Function

        ' Numeric columns are the money columns: they are rounded and written with the given
        ' number of decimal places. A NULL column is written as xsi:nil.
        Private Shared Function ReadBill(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal decimals As Integer, ByVal table As String, ByVal order As String, ByVal columns As String(), ByVal root As String, ByVal row As String) As String
            Dim found As Boolean = False
            Dim text As New StringBuilder
            Using cmd As New NpgsqlCommand("SELECT " & String.Join(", ", columns) & " FROM " & table & " WHERE billdate = @BDate AND billseries = @BSeries AND billnumber = @BNumber AND storecode = @SCode ORDER BY " & order, CType(connection, NpgsqlConnection))
                cmd.Parameters.AddWithValue("BDate", NpgsqlTypes.NpgsqlDbType.Date, CDate(parameters("BDate")))
                For Each key As String In New String() {"BSeries", "BNumber", "SCode"}
                    cmd.Parameters.AddWithValue(key, parameters(key))
                Next
                Using reader As DbDataReader = cmd.ExecuteReader(), writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                    writer.WriteStartElement(root)
                    writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
                    While reader.Read()
                        found = True
                        writer.WriteStartElement(row)
                        For i As Integer = 0 To columns.Length - 1
                            writer.WriteStartElement(columns(i))
                            If reader.IsDBNull(i) Then
                                writer.WriteAttributeString("xsi", "nil", Nothing, "true")
                            ElseIf TypeOf reader.GetValue(i) Is Decimal Then
                                writer.WriteString(Math.Round(reader.GetDecimal(i), decimals).ToString("F" & decimals, CultureInfo.InvariantCulture))
                            Else
                                writer.WriteString(Convert.ToString(reader.GetValue(i), CultureInfo.InvariantCulture))
                            End If
                            writer.WriteEndElement()
                        Next
                        writer.WriteEndElement()
                    End While
                    writer.WriteEndElement()
                End Using
            End Using
            Return If(found, text.ToString, "No Record Found")
        End Function

    End Class

End Namespace
