Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' The host's print contract: the host sets the order's keys, then CreatePrint returns the
    ''' filled report, or a string when there is nothing to print.
    ''' </summary>
    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property IsPending() As Boolean
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface

End Namespace
