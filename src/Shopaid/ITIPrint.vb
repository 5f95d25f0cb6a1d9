Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A transfer-in print format: the keys of the transfer to print, and CreatePrint, which gives
    ''' the filled report.
    ''' </summary>
    Public Interface ITIPrint
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
