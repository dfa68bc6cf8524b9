' Stand-in for the host web application's plug-in contract: what the host sets on a bill print
' before it calls CreatePrint and renders the report that comes back.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
