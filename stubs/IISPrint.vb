' Stand-in for the web application's print plug-in interface: the application sets a bill's keys on
' the plug-in and calls CreatePrint for the report to show.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IISPrint
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Int32
        Property TerminalNumber() As Int32
        Property TransactionDate() As Date
        Property TransactionNumber() As Int32
        Property TransactionSeries() As String
        Property Type() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
