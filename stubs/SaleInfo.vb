' Small working replacement of the point-of-sale program's sale record (not here): the
' text feedback and address lines of the sale that a filter names.
Namespace Fennoren.Shopaid

    Public Class SaleInfo

        Public Property TextFeedBack As String
        Public Property CAddress1 As String
        Public Property CAddress2 As String
        Public Property CAddress3 As String

        ''' <summary>Reads the sale that the filter names over an open connection; NULL gives Nothing.</summary>
        Public Sub New(ByVal where As String, ByVal connection As DbConnection)
            Using cmd As DbCommand = connection.CreateCommand()
                cmd.CommandText = "SELECT textfeedback, caddress1, caddress2, caddress3 FROM billheader WHERE " & where
                Using reader As DbDataReader = cmd.ExecuteReader()
                    If reader.Read() Then
                        TextFeedBack = If(reader.IsDBNull(0), Nothing, reader.GetString(0))
                        CAddress1 = If(reader.IsDBNull(1), Nothing, reader.GetString(1))
                        CAddress2 = If(reader.IsDBNull(2), Nothing, reader.GetString(2))
                        CAddress3 = If(reader.IsDBNull(3), Nothing, reader.GetString(3))
                    End If
                End Using
            End Using
        End Sub

    End Class

End Namespace
