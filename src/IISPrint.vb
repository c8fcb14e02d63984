Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' The contract through which the host program loads a print plug-in: it sets the identity of
    ''' the transaction to print, then calls CreatePrint for the filled report.
    ''' </summary>
    Public Interface IISPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface
End Namespace
