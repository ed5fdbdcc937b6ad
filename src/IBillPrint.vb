Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' What the web application sets on a bill-print plug-in before it calls CreatePrint, which returns
    ''' the filled report.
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
