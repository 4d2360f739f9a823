''' <summary>
''' A shop database of the tests' own, made afresh from src/Schema.sql and filled with the bills
''' below; the plug-in reaches it through the SHOPAID_CONNECTION setting.
''' </summary>
Public Class ShopDatabase

    Private Const Bills As String = "
INSERT INTO store VALUES (7, 'Test Store', 'A1', 'A2', 'A3', 'City', '560001', 'India', '111', 'DL7', 'TIN7');
INSERT INTO customer VALUES ('K1', 'Kiran', 'CA1', 'CA2', 'CA3', 'CaCity', 'CAPIN', 'CAMOB', 'DaCity', 'DAPIN', 'DAMOB', 'KTIN');
INSERT INTO billheader VALUES (7, '2026-01-05', 'SA', 42, 'K1', 50, 20, 12.34, 0.25, 1250.75, 3, 1300, 'Sam', 'REF1', 'M1',
    'Ship Name|SHIPPH|BILLPH|B3|B4|B5|B6', 'S1', 'S2', 'S3');
INSERT INTO billheader (storecode, billdate, billseries, billnumber, customercode, billamount, manualbillnumber) VALUES
    (7, '2026-01-05', 'SA', 43, 'K1', 100, 'M43'), (7, '2026-01-05', 'SA', 44, '0', 100, 'M44'),
    (7, '2026-01-05', 'SA', 45, 'NOPE', 100, ''), (7, '2026-01-05', 'SA', 46, 'K1', 100, ''), (8, '2026-01-05', 'SA', 47, '0', 100, '');
INSERT INTO billline VALUES (7, '2026-01-05', 'SA', 42, 1, 'X1', 'Prod A', 2, 10, 500, 990, 5),
    (7, '2026-01-05', 'SA', 42, 2, 'X2', 'Prod B', 1, 0, 200, 190.5, 12), (7, '2026-01-05', 'SA', 43, 1, 'X1', 'Prod A', 1, 0, 100, 100, 5),
    (7, '2026-01-05', 'SA', 44, 1, 'X1', 'Prod A', 1, 0, 100, 100, 5), (7, '2026-01-05', 'SA', 45, 1, 'X1', 'Prod A', 1, 0, 100, 100, 5),
    (8, '2026-01-05', 'SA', 47, 1, 'X1', 'Prod A', 1, 0, 100, 100, 5);"

    Public Sub New()
        Dim shop As New NpgsqlConnectionStringBuilder(Fennoren.Web.Help.Helper.GetConnection().ConnectionString)
        shop.Database = "shopaid_test"
        Run(New NpgsqlConnectionStringBuilder(shop.ConnectionString) With {.Database = "postgres"}.ConnectionString, "DROP DATABASE IF EXISTS shopaid_test", "CREATE DATABASE shopaid_test")
        Run(shop.ConnectionString, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql")), Bills)
        Environment.SetEnvironmentVariable("SHOPAID_CONNECTION", shop.ConnectionString)
    End Sub

    Private Shared Sub Run(ByVal connection As String, ByVal ParamArray commands As String())
        Using con As New NpgsqlConnection(connection)
            con.Open()
            For Each command As String In commands
                Using cmd As New NpgsqlCommand(command, con)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The plug-in as the point-of-sale program joins it: a bill's print for store 7 on 5 Jan 2026.</summary>
    Public Shared Function Print(ByVal plugin As TelleTec, ByVal number As Integer, Optional ByVal store As Integer = 7) As MivoRoXtra
        Dim bill As IBillPrint = plugin
        bill.StoreCode = store
        bill.TransactionDate = New Date(2026, 1, 5)
        bill.TransactionSeries = "SA"
        bill.TransactionNumber = number
        Return CType(bill.CreatePrint(), MivoRoXtra)
    End Function

End Class
