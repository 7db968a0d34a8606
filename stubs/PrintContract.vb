' Stand-in for the host program's print contract, which the point-of-sale host hands to every
' print plug-in that it loads. The host itself is not to be had.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface

    Public Interface ITOPrint
        Inherits IPrint
        Property ToStoreCode() As Integer
    End Interface

End Namespace
