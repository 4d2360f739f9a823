' Small working replacement of the point-of-sale program's helper library (not here): the
' shop database connection, its stored functions, the report precision and amounts in words.
Namespace Fennoren.Web.Help

    Public Class Helper

        Private Shared ReadOnly Ones As String() = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new, closed connection to the shop database named by SHOPAID_CONNECTION.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(If(Environment.GetEnvironmentVariable("SHOPAID_CONNECTION"), "Host=localhost;Database=shopaid;Username=postgres;Password=postgres"))
        End Function

        ''' <summary>Calls the named stored function with one argument and returns its result as text.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal argument As String) As String
            Using con As DbConnection = GetConnection(), cmd As New NpgsqlCommand("SELECT " & name & "(@argument)::text", CType(con, NpgsqlConnection))
                con.Open()
                cmd.Parameters.AddWithValue("argument", argument)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The format string of the money columns, with SHOPAID_PRECISION decimal places.</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:F" & If(Environment.GetEnvironmentVariable("SHOPAID_PRECISION"), "2") & "}"
        End Function

        ''' <summary>The amount in English words, grouped in crores, lakhs and thousands.</summary>
        Public Shared Function AmountInWords(ByVal amount As String) As String
            Dim value As Decimal = Math.Round(Decimal.Parse(amount, CultureInfo.InvariantCulture), 2)
            Dim rupees As Long = Decimal.Truncate(value)
            Dim paise As Integer = CInt((value - rupees) * 100)
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", InWords(rupees))
            If paise > 0 Then words &= " and " & InWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function InWords(ByVal n As Long) As String
            If n >= 10000000 Then Return (InWords(n \ 10000000) & " Crore " & InWords(n Mod 10000000)).Trim
            If n >= 100000 Then Return (InWords(n \ 100000) & " Lakh " & InWords(n Mod 100000)).Trim
            If n >= 1000 Then Return (InWords(n \ 1000) & " Thousand " & InWords(n Mod 1000)).Trim
            If n >= 100 Then Return (InWords(n \ 100) & " Hundred " & InWords(n Mod 100)).Trim
            If n >= 20 Then Return (Tens(n \ 10) & " " & Ones(n Mod 10)).Trim
            Return Ones(n)
        End Function

    End Class

End Namespace
