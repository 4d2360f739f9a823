' The point-of-sale program's part, and no more: it loads the plug-in through IBillPrint, sets
' the bill, asks for its print and exports the report as text.
' Usage: Example STORE DATE(yyyy-MM-dd) SERIES NUMBER [OUTPUT FILE]
Module Program

    Function Main(ByVal args As String()) As Integer
        Dim print As IBillPrint = New TelleTec
        print.StoreCode = CInt(args(0))
        print.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        print.TransactionSeries = args(2)
        print.TransactionNumber = CInt(args(3))
        print.FilePath = If(args.Length > 4, args(4), "invoice.txt")
        Try
            CType(print.CreatePrint(), XtraReport).ExportToText(print.FilePath)
        Catch ex As ApplicationException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        Console.Write(File.ReadAllText(print.FilePath))
        Return 0
    End Function

End Module
