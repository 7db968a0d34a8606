Imports System.Configuration
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Npgsql
Imports Xunit

''' <summary>
''' Prints transfer TO 125 of store 1 to store 2 through Eltero, as the host does, from the
''' database of App.config. Each test starts from the data that the constructor writes.
''' </summary>
Public Class TransferNoteTests

    ''' <summary>
    ''' Shared by the seeded transfer row and the TransactionDate that Print sets, so the note looks
    ''' up the same transfer the constructor wrote.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 12, 1)

    ''' <summary>
    ''' xUnit creates a new instance for each fact, so this reseeds all six tables before every
    ''' test; the TRUNCATE keeps one test's updates and extra lines out of the next.
    ''' </summary>
    Public Sub New()
        Execute("TRUNCATE Setup, Store, StoreOption, Product, TransferOut, TransferOutLine")
        Execute("INSERT INTO Setup VALUES ($1)", "Fennoren Retail")
        Execute("INSERT INTO Store VALUES ($1, $2, $3, $4, $5, '', $6, $7, $8, $9, $10, 2, 0)",
                1, "Anna Nagar Store", "Fennoren Watches", "12, 2nd Avenue", "Anna Nagar", "044-2616", "Chennai", "600040", "TIN1", "CST1")
        Execute("INSERT INTO Store VALUES ($1, $2, $3, $4, $5, '', $6, $7, $8, $9, $10, 2, 0)",
                2, "T Nagar Store", "Time Zone", "45, Usman Road", "T Nagar", "044-2434", "Chennai", "600017", "TIN2", "CST2")
        Execute("INSERT INTO StoreOption VALUES (1, 20, 1, $1)", "5")
        ' Header of the transfer: store 1, series "TO", number 125, destination store 2, the
        ' shared date, a year label that the note prints before " / 125", and a remark.
        Execute("INSERT INTO TransferOut VALUES (1, $1, 125, 2, $2, $3, $4)", "TO", Day, "2026-27", "Festival stock")
        ' Summary rows group by commodity: Clocks is 4 and 6000, Watches is 2+3+5 = 10 and
        ' 21000+10800+12000 = 43800, so the totals are 14 and 49800.
        AddLine(1, "Watches", 2, 21000)
        AddLine(2, "Watches", 3, 10800)
        AddLine(3, "Clocks", 4, 6000)
        AddLine(4, "Watches", 5, 12000)
    End Sub

    ''' <summary>
    ''' Each statement opens its own connection from the "Shop" connection string; the values are
    ''' added without names, in ParamArray order, so they bind to $1, $2 and so on by position.
    ''' </summary>
    Private Shared Sub Execute(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shop").ConnectionString)
            Con.Open()
            Dim Cmd As New NpgsqlCommand(Sql, Con)
            For Each Value As Object In Values
                Cmd.Parameters.AddWithValue(Value)
            Next
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub AddLine(ByVal LineNumber As Integer, ByVal Commodity As String, ByVal Quantity As Decimal, ByVal Amount As Decimal)
        Execute("INSERT INTO Product VALUES ($1, $2, $3, $4, $5, $6)", LineNumber, "Titan", Commodity, "Product " & LineNumber, "8901" & LineNumber, Amount)
        Execute("INSERT INTO TransferOutLine VALUES (1, $1, 125, $2, $2, $3, $4, $5)", "TO", LineNumber, Quantity, Amount / Quantity, Amount)
    End Sub

    ''' <summary>
    ''' The note of the transfer as the host's preview shows it, with lines split by vbLf.
    ''' </summary>
    Private Shared Function Print(Optional ByVal Number As Integer = 125, Optional ByVal ToStore As Integer = 2) As String
        ' Filled through ITOPrint as the host fills it; store 1 is always the sender.
        Dim Note As ITOPrint = New Fennoren.TO.Transaction.Eltero
        Note.StoreCode = 1
        Note.ToStoreCode = ToStore
        Note.TransactionDate = Day
        Note.TransactionNumber = Number
        Note.TransactionSeries = "TO"
        Note.Type = "Stock Transfer"
        Dim Report As XtraReport = Note.CreatePrint()
        ' The test reads the preview from standard output: it captures it in a StringWriter,
        ' restores the console, and strips carriage returns so the expectations can use vbLf
        ' alone.
        Dim Console As TextWriter = System.Console.Out
        Dim Output As New StringWriter
        System.Console.SetOut(Output)
        Report.ShowPreview()
        System.Console.SetOut(Console)
        Return Output.ToString.Replace(vbCr, "")
    End Function

    <Fact>
    Public Sub PrintsTheNoteOfTheTransfer()
        Dim Output As String = Print()
        ' With only two summary rows, 24 line feeds of filler come before the totals row "14 |
        ' 49800.00"; the receiver's CST label has two spaces before the colon.
        Assert.StartsWith("Fennoren Watches" & vbLf & "12, 2nd Avenue" & vbLf & "Anna Nagar" & vbLf & "Phone : 044-2616" & vbLf & "Chennai - 600040" & vbLf &
                          "TIN Number : TIN1" & vbLf & "CST Number : CST1" & vbLf &
                          "Time Zone" & vbLf & "45, Usman Road" & vbLf & "T Nagar" & vbLf & "Phone : 044-2434" & vbLf & "Chennai - 600017" & vbLf &
                          "TIN Number : TIN2" & vbLf & "CST Number  : CST2" & vbLf &
                          "01/12/2026" & vbLf & "2026-27 / 125" & vbLf &
                          "1 | Clocks | 4 | 6000.00" & vbLf & "2 | Watches | 10 | 43800.00" & vbLf & New String(vbLf, 24) & "14 | 49800.00" & vbLf & "Stock Transfer", Output)
        ' Detail rows follow line order: brand, name, barcode, amount, quantity, rate and amount
        ' again.
        Assert.Contains("1 | Titan | Product 1 | 89011 | 21000.00 | 2 | 10500.00 | 21000.00" & vbLf &
                        "2 | Titan | Product 2 | 89012 | 10800.00 | 3 | 3600.00 | 10800.00" & vbLf &
                        "3 | Titan | Product 3 | 89013 | 6000.00 | 4 | 1500.00 | 6000.00" & vbLf &
                        "4 | Titan | Product 4 | 89014 | 12000.00 | 5 | 2400.00 | 12000.00" & vbLf, Output)
        Assert.EndsWith("  Total Amount | 49800.00" & vbLf & "14" & vbLf & "For Fennoren Watches" & vbLf, Output)
    End Sub

    <Fact>
    Public Sub HeadingsFallBackToTheClientAndTheStoreName()
        ' With brand names blank, the sender heading and the closing "For" line use the Setup
        ' name, and the receiver heading uses the store name.
        Execute("UPDATE Store SET StoreBrandName = ''")
        Dim Output As String = Print()
        Assert.StartsWith("Fennoren Retail" & vbLf & "12, 2nd Avenue", Output)
        Assert.Contains("T Nagar Store" & vbLf & "45, Usman Road", Output)
        Assert.EndsWith("For Fennoren Retail" & vbLf, Output)
    End Sub

    <Fact>
    Public Sub AddressesLeaveOutEmptyPartsAndShowTheCityAloneWithoutPincode()
        ' Blank parts are dropped, not printed as empty lines; a blank pincode leaves the city
        ' without " - ".
        Execute("UPDATE Store SET Address2 = '', LandLine = '', Pincode = '' WHERE StoreCode = 1")
        Execute("UPDATE Store SET Address1 = '', Pincode = '', TINNumber = '' WHERE StoreCode = 2")
        Dim Output As String = Print()
        Assert.StartsWith("Fennoren Watches" & vbLf & "12, 2nd Avenue" & vbLf & "Chennai" & vbLf & "TIN Number : TIN1" & vbLf, Output)
        Assert.Contains(vbLf & "Time Zone" & vbLf & "T Nagar" & vbLf & "Phone : 044-2434" & vbLf & "Chennai" & vbLf & "CST Number  : CST2" & vbLf & "01/12/2026", Output)
    End Sub

    <Fact>
    Public Sub TwentyFiveRowsLeaveTheFillerLabelAlone()
        ' This adds 23 single-unit lines in commodities C5 to C27, giving 25 summary rows. Watches
        ' sorts last as row 25, the totals become 14+23 = 37 and 49800+2300 = 52100, and no filler
        ' comes between them.
        For Line As Integer = 5 To 27
            AddLine(Line, "C" & Line, 1, 100)
        Next
        Assert.Contains(vbLf & "25 | Watches | 10 | 43800.00" & vbLf & "37 | 52100.00" & vbLf, Print())
    End Sub

    <Fact>
    Public Sub RowsAndTotalsShowTheStoreDecimals()
        ' Detail rows take three decimals for every number; summary quantities take three while
        ' summary amounts stay at two.
        Execute("UPDATE Store SET QtyPrecision = 3, AmountPrecision = 3 WHERE StoreCode = 1")
        Dim Output As String = Print()
        Assert.Contains(vbLf & "1 | Clocks | 4.000 | 6000.00" & vbLf & "2 | Watches | 10.000 | 43800.00" & vbLf, Output)
        Assert.Contains(vbLf & "14.000 | 49800.00" & vbLf, Output)
        Assert.Contains(vbLf & "3 | Titan | Product 3 | 89013 | 6000.000 | 4.000 | 1500.000 | 6000.000" & vbLf, Output)
    End Sub

    <Fact>
    Public Sub AmpersandsAndQuotesInAStoreArePrintedAsTheyAre()
        ' The doubled quotes are VB escapes for literal quotes; the expectation shows that &,
        ' quotes and angle brackets reach the output unchanged.
        Execute("UPDATE Store SET StoreBrandName = $1, Address1 = $2 WHERE StoreCode = 2", "Kumar & ""Sons""", "4 'A' <B> Street")
        Assert.Contains(vbLf & "Kumar & ""Sons""" & vbLf & "4 'A' <B> Street" & vbLf, Print())
    End Sub

    <Fact>
    Public Sub ATransferOrStoreNotHeldEndsInTheStepError()
        ' An unknown transfer number and an unknown destination store both raise
        ' ApplicationException starting "Error At: 4 "; for the store, the message also names the
        ' missing store and the stored procedure.
        Dim Failure As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(Number:=126))
        Assert.StartsWith("Error At: 4 ", Failure.Message)
        Failure = Assert.Throws(Of ApplicationException)(Function() Print(ToStore:=9))
        Assert.Matches("^Error At: 4 .*Store 9 is not held-ssp_GetStoreDetails4PrintOut", Failure.Message)
    End Sub

End Class
