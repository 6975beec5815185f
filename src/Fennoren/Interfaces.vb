Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A print of a purchase order. The caller sets the order's properties, then CreatePrint
    ''' returns the filled report.
    ''' </summary>
    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property TransactionSeries() As String
        Property [Type]() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionNumber() As Integer
        Property TransactionDate() As Date
        Property IsPending() As Boolean
    End Interface
End Namespace
