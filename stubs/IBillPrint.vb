' Stand-in for the point-of-sale program's plug-in interface, which is not here: the members
' that the program sets and calls on a bill print plug-in.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property [Type]() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
