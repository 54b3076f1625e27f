Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A purchase-order print: the caller sets the PO's properties, then CreatePrint builds the
    ''' report object.
    ''' </summary>
    Public Interface IPOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property Type() As String
        Property TransactionSeries() As String
        Property ImagePath() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionNumber() As Integer
        Property TransactionDate() As Date
        Property IsPending() As Boolean
    End Interface

End Namespace
