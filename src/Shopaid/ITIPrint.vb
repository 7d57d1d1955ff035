Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A print source of transfer-ins. The web application sets the properties, then calls CreatePrint,
    ''' which returns the filled report.
    ''' </summary>
    Public Interface ITIPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property FromStoreCode() As Integer
        Property Type() As String
    End Interface

End Namespace
