Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A bill-print plug-in, as the host sees it: the host sets the bill's keys and calls CreatePrint,
    ''' which returns the filled report.
    ''' </summary>
    Public Interface IBillPrint
        Function CreatePrint() As Object
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
    End Interface

End Namespace
