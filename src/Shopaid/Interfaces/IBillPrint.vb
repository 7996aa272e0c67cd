Namespace Shopaid.Interfaces
    ''' <summary>
    ''' A bill print: the transaction's properties are set, then CreatePrint returns the filled report.
    ''' </summary>
    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
