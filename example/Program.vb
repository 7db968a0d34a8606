Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the host program's part: prints the stock transfer note of one transfer.
''' Example.exe store to-store date(yyyy-MM-dd) number series type
''' </summary>
Module Program

    Sub Main(ByVal Args() As String)
        Dim Print As ITOPrint = New Fennoren.TO.Transaction.Eltero
        Print.StoreCode = CInt(Args(0))
        Print.ToStoreCode = CInt(Args(1))
        Print.TransactionDate = Date.ParseExact(Args(2), "yyyy-MM-dd", Nothing)
        Print.TransactionNumber = CInt(Args(3))
        Print.TransactionSeries = Args(4)
        Print.Type = Args(5)
        CType(Print.CreatePrint(), XtraReport).ShowPreview()
    End Sub

End Module
