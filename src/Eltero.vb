' Builds a printable transfer-out note as a DevExpress report, moving goods from the store in
' StoreCode to the store in ToStoreCode. The caller sets the properties first, and CreatePrint
' then reads only the backing Print_ fields. CreatePrint opens the shared connection and gathers
' its data from several sources: header XML, address XML for both stores from
' ssp_GetStoreDetails4PrintOut, product rows in a DataSet, and a separate detail report. It fills
' the labels of an RTOPrint4Header, binds the product table to its cells, adds totals and padding,
' and embeds the detail report as a subreport. Any failure comes back as one ApplicationException
' that names the last step reached.
Imports System.Data.Common
Imports Fennoren.Web.Help
Imports System.Data
Imports DevExpress.Utils
Imports Fennoren.Web.Util4TOPrint
Imports System.Text
Imports System.Xml
Imports Fennoren.Shopaid.Data4Sql

Public Class Eltero : Implements Shopaid.Interfaces.ITOPrint
    ''' <summary>
    ''' Connection that CreatePrint fetches from Helper and reuses for every query in the same call.
    ''' </summary>
    Dim Con As DbConnection

    ''' <summary>
    ''' Returns the finished header report as Object, as the interface requires. strStep is raised
    ''' before each stage, so the outer handler can report where the failure happened; for example,
    ''' a failure while reading the header XML gives "Error At: 11       Error : &lt;message&gt;".
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IPrint.CreatePrint

        Dim strStep As String
        Dim strResult As String
        Dim lsCN_Details As String
        Dim RTOPrint As RTOPrint4Header
        Try
            strStep = "1"
            ' The detail report builder is created here but only filled and run at step 4, after
            ' the header data has been fetched.
            Dim DetailPrint As New ElteroWatchesCNDetails

            ' The connection may arrive already open, so Open is called only when it is not.
            Con = Helper.GetConnection
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If



            strStep = "2"
            Dim Store As New Store("StoreCode=" & Print_StoreCode, Con)

            Dim lsPrecision As String
            Dim lsFormatOptionQty As String

            ' lsPrecision comes from the source store's precision setting, and lsFormatOptionQty
            ' is the quantity format string. Both are passed to the header and detail queries, and
            ' lsFormatOptionQty also formats each row quantity and the total quantity below.
            lsPrecision = Helper.GetPrecision4FormatFnc(Store.Precision())
            lsFormatOptionQty = Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)

            strStep = "3"
            Dim Criteria As Hashtable
            Criteria = New Hashtable
            ' The same five keys, built from the transaction date, number, series and both store
            ' codes, identify the transfer in every criteria table in this method.
            Criteria.Add("ToDate", Print_TransactionDate)
            Criteria.Add("ToNumber", Print_TransactionNumber)
            Criteria.Add("ToStore", Print_ToStoreCode)
            Criteria.Add("FromStore", Print_StoreCode)
            Criteria.Add("ToSeries", Print_TransactionSeries)
            ' Returns the transfer header as an XML string, which is parsed at step 11.
            strResult = ToPrintHelper.GetTransferOutCopyHeader4Print(Con, Criteria, lsPrecision, lsFormatOptionQty)

            Dim XRep As DevExpress.XtraReports.UI.XtraReport

            strStep = "4"
            Try
                DetailPrint.StoreCode = Print_StoreCode
                DetailPrint.TransactionDate = Print_TransactionDate
                DetailPrint.TransactionNumber = Print_TransactionNumber
                DetailPrint.TransactionSeries = Print_TransactionSeries
                DetailPrint.ToStoreCode = Print_ToStoreCode
                DetailPrint.Type = Print_Type

                ' The detail report is built from the same transaction key plus Type. Its result
                ' becomes the subreport at step 21.
                XRep = DetailPrint.CreatePrint()
            Catch Ex As Exception
                ' Adds the prefix "Detail" to the message, and the outer handler then wraps it
                ' again with step 4.
                Throw New ApplicationException("Detail" & Ex.Message)
            End Try

            strStep = "5"
            Criteria = New Hashtable
            Criteria.Add("ToDate", Print_TransactionDate)
            Criteria.Add("ToNumber", Print_TransactionNumber)
            Criteria.Add("ToStore", Print_ToStoreCode)
            Criteria.Add("FromStore", Print_StoreCode)
            Criteria.Add("ToSeries", Print_TransactionSeries)
            lsCN_Details = ToPrintHelper.GetTransferOutCopyDetail4Print(Con, Criteria, 0, lsPrecision, lsFormatOptionQty)

            strStep = "6"

            Dim lsStrStoreDetails As String
            Dim lxdDocStoreDet As XmlDocument
            Dim lxnNode As XmlNode
            Dim lsAddress1 As String
            Dim lsAddress2 As String
            Dim lsAddress3 As String
            Dim lsLandLine As String
            Dim lsStoreName As String
            Dim lsStoreCity As String
            Dim lsPincode As String
            Dim lsTinno As String
            Dim lsCSTNo As String
            Dim lsStoreBrand As String
            Dim lsClientName As String


            lsStrStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)

            ' The procedure's output counts as data only if it contains a StoreDetails element.
            ' Any other text is treated as the error message and thrown with the procedure name
            ' appended.
            If lsStrStoreDetails.Contains("<StoreDetails>") Then
                lxdDocStoreDet = New XmlDocument
                lxdDocStoreDet.LoadXml(lsStrStoreDetails)
            Else
                Throw New ApplicationException(lsStrStoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If

            strStep = "7"
            ' Every address field comes from attributes of the first Store element. A missing
            ' attribute makes Attributes(...) return Nothing, so .Value throws and the outer
            ' handler reports step 7.
            lxnNode = lxdDocStoreDet.SelectSingleNode("//StoreDetails/Store")
            lsAddress1 = lxnNode.Attributes("Address1").Value
            lsAddress2 = lxnNode.Attributes("Address2").Value
            lsAddress3 = lxnNode.Attributes("Address3").Value
            lsLandLine = lxnNode.Attributes("LandLine").Value

            ' The client name is the fallback heading whenever the source store has no brand name.
            lsClientName = Setup.GetClientName(Con)

            lsStoreBrand = lxnNode.Attributes("StoreBrandName").Value
            lsStoreName = lxnNode.Attributes("StoreName").Value
            lsTinno = lxnNode.Attributes("TINNumber").Value
            lsCSTNo = lxnNode.Attributes("CSTNumber").Value
            lsStoreCity = lxnNode.Attributes("CityName").Value
            lsPincode = lxnNode.Attributes("Pincode").Value
            strStep = "8"


            strStep = "9"

            ' Runs the same lookup and check for the destination store, and the new XmlDocument
            ' replaces the source store's one.
            lsStrStoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)

            If lsStrStoreDetails.Contains("<StoreDetails>") Then
                lxdDocStoreDet = New XmlDocument
                lxdDocStoreDet.LoadXml(lsStrStoreDetails)
            Else
                Throw New ApplicationException(lsStrStoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If
            strStep = "10"

            lxnNode = lxdDocStoreDet.SelectSingleNode("//StoreDetails/Store")
            Dim lsToAddress1 As String
            Dim lsToAddress2 As String
            Dim lsToAddress3 As String
            Dim lsToStoreName As String
            Dim lsToTinno As String
            Dim lsToCSTNo As String
            Dim lsToStorePhoneNo As String
            Dim lsToStoreBrand As String
            Dim lsToStoreCity As String
            Dim lsToStorePincode As String
            lsToAddress1 = lxnNode.Attributes("Address1").Value
            lsToAddress2 = lxnNode.Attributes("Address2").Value
            lsToAddress3 = lxnNode.Attributes("Address3").Value

            lsToStoreName = lxnNode.Attributes("StoreName").Value
            lsToTinno = lxnNode.Attributes("TINNumber").Value
            lsToCSTNo = lxnNode.Attributes("CSTNumber").Value
            lsToStorePhoneNo = lxnNode.Attributes("LandLine").Value

            lsStoreName = lxnNode.Attributes("StoreName").Value
            lsToStoreBrand = lxnNode.Attributes("StoreBrandName").Value
            lsToStoreCity = lxnNode.Attributes("CityName").Value
            lsToStorePincode = lxnNode.Attributes("Pincode").Value

            strStep = "11"
            Dim lxdDoc As XmlDocument
            lxdDoc = New XmlDocument
            lxdDoc.LoadXml(strResult)

            strStep = "12"
            Dim lxnTransferOut As XmlNode
            ' The XPath starts with //, so it finds the TransferOut element anywhere in the header
            ' document. The same node supplies the issue date and the financial year at step 17.
            lxnTransferOut = lxdDoc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")
            RTOPrint = New RTOPrint4Header
            strStep = "13"


            Dim strToStoreDetail As New StringBuilder
            ' The destination heading uses the brand name when there is one, otherwise the store
            ' name.
            If lsToStoreBrand <> "" Then
                RTOPrint.lblToStoreBrand.Text = lsToStoreBrand
            Else
                RTOPrint.lblToStoreBrand.Text = lsStoreName
            End If

            ' Each non-empty part goes on its own line and empty parts are skipped, so the block
            ' has no blank lines. Address lines come first, then phone, then city, TIN and CST.
            If lsToAddress1 <> "" Then
                strToStoreDetail.Append(lsToAddress1)
                strToStoreDetail.Append(vbCrLf)
            End If
            If lsToAddress2 <> "" Then
                strToStoreDetail.Append(lsToAddress2)
                strToStoreDetail.Append(vbCrLf)
            End If
            If lsToAddress3 <> "" Then
                strToStoreDetail.Append(lsToAddress3)
                strToStoreDetail.Append(vbCrLf)
            End If
            If lsToStorePhoneNo <> "" Then
                ' Trim runs on the whole joined string, so the fixed prefix stays and only spaces
                ' at the end of the value are removed.
                strToStoreDetail.Append(Trim("Phone : " & lsToStorePhoneNo))
                strToStoreDetail.AppendLine()
            End If
            If lsToStoreCity <> "" Then
                ' City and pincode share one line when both are present, for example "City -
                ' 600001". Without a pincode, only the city is written, and with no city the
                ' pincode is left out too.
                If lsToStorePincode <> "" Then
                    strToStoreDetail.Append(lsToStoreCity & " - " & lsToStorePincode)
                    strToStoreDetail.Append(vbCrLf)
                Else
                    strToStoreDetail.Append(lsToStoreCity)
                    strToStoreDetail.Append(vbCrLf)
                End If
            End If

            If lsToTinno <> "" Then
                strToStoreDetail.Append(Trim("TIN Number : " & lsToTinno))
                strToStoreDetail.AppendLine()
            End If
            ' CST is the last part, so it gets no line break after it.
            If lsToCSTNo <> "" Then
                strToStoreDetail.Append(Trim("CST Number  : " & lsToCSTNo))
            End If

            strStep = "14"
            RTOPrint.lblToStoreDetail.Text = strToStoreDetail.ToString


            ' The source block holds only the address, phone and city. The source TIN and CST go
            ' to their own labels, and each is set only when it has a value.
            Dim strFromStoreDetail As New StringBuilder
            strStep = "15"
            If lsStoreBrand <> "" Then
                RTOPrint.lblFromStoreName.Text = lsStoreBrand

            Else
                RTOPrint.lblFromStoreName.Text = lsClientName

            End If


            If lsAddress1 <> "" Then
                strFromStoreDetail.Append(lsAddress1)
                strFromStoreDetail.Append(vbCrLf)
            End If
            If lsAddress2 <> "" Then
                strFromStoreDetail.Append(lsAddress2)
                strFromStoreDetail.Append(vbCrLf)
            End If
            If lsAddress3 <> "" Then
                strFromStoreDetail.Append(lsAddress3)
                strFromStoreDetail.Append(vbCrLf)
            End If
            If lsLandLine <> "" Then
                strFromStoreDetail.Append(Trim("Phone : " & lsLandLine))
                strFromStoreDetail.AppendLine()
            End If
            ' The city line is the last one in the source block, so no line break is added after
            ' it in either branch.
            If lsStoreCity <> "" Then
                If lsPincode <> "" Then
                    strFromStoreDetail.Append(lsStoreCity & " - " & lsPincode)
                Else
                    strFromStoreDetail.Append(lsStoreCity)
                End If
            End If

            If lsTinno <> "" Then
                RTOPrint.lblFromTinNo.Text = Trim("TIN Number : " & lsTinno)
            End If
            If lsCSTNo <> "" Then
                RTOPrint.lblFromCSTNo.Text = Trim("CST Number : " & lsCSTNo)
            End If

            strStep = "16"
            RTOPrint.lblFromStore.Text = strFromStoreDetail.ToString

            strStep = "17"
            RTOPrint.lblIssueDate.Text = lxnTransferOut.Attributes("TransferOutDate").Value
            ' The note number joins the header's FYear attribute and the transaction number; for
            ' FYear "X" and number 57 it reads "X / 57".
            RTOPrint.lblConNote.Text = lxnTransferOut.Attributes("FYear").Value & " / " & Print_TransactionNumber

            strStep = "18"
            Dim Ds As New DataSet

            Criteria = New Hashtable
            Criteria.Add("ToDate", Print_TransactionDate)
            Criteria.Add("ToNumber", Print_TransactionNumber)
            Criteria.Add("ToStore", Print_ToStoreCode)
            Criteria.Add("FromStore", Print_StoreCode)
            Criteria.Add("ToSeries", Print_TransactionSeries)
            ' Mode 0 is the one key that differs from the earlier criteria tables, and it is
            ' passed to ssp_TransferCopyDetail4CNPrint.
            Criteria.Add("Mode", 0)
            ' Ds is filled here. Its first table supplies the Commodity, Quantity and Amount
            ' columns used below. The bindings at step 20 look up a table named ProductDetail in Ds.
            Helper.GetResult(Con, Criteria, "ssp_TransferCopyDetail4CNPrint", True, Nothing, Ds, Nothing, Nothing)
            ' Renaming the first table lets the DataMember and the "ProductDetail.*" bindings at
            ' step 20 find it.
            Ds.Tables(0).TableName = "ProductDetail"

            strStep = "19"
            Dim lnCount As Integer = 0
            Dim lnQty As Double
            Dim lnAmount As Double

            ' These two columns are added to the fetched table. SiNo holds a 1-based serial number
            ' and Qty holds the quantity formatted with lsFormatOptionQty.
            Dim colSiNo As DataColumn = New DataColumn("SiNo", GetType(Integer))
            Dim colQty As DataColumn = New DataColumn("Qty", GetType(Decimal))

            Ds.Tables(0).Columns.Add(colSiNo)
            Ds.Tables(0).Columns.Add(colQty)

            Dim TotCount As Integer = Ds.Tables(0).Rows.Count
            ' One pass numbers the rows and sums the raw Quantity and Amount values. The totals
            ' are therefore built from unformatted values, even though each row shows its
            ' formatted Qty.
            For Each dr As DataRow In Ds.Tables(0).Rows
                lnCount = lnCount + 1
                dr("SiNo") = lnCount
                dr("Qty") = Format(dr("Quantity"), lsFormatOptionQty)
                lnQty = lnQty + dr("Quantity")
                lnAmount = lnAmount + dr("Amount")
            Next


            strStep = "19.1"
            ' Pads the report to 25 rows. For example, 18 product rows give 7 line breaks in
            ' lblEmptyLine, while 25 or more rows leave the label untouched.
            If TotCount < 25 Then
                Dim strEmptyLine As New StringBuilder
                For lnp As Integer = 1 To 25 - TotCount
                    strEmptyLine.Append(vbCrLf)
                Next
                RTOPrint.lblEmptyLine.Text = strEmptyLine.ToString
            End If


            strStep = "20"
            ' The report and each cell are bound to the same DataSet and table, so every product
            ' row prints SiNo, Commodity, formatted Qty and Amount.
            RTOPrint.DataSource = Ds
            RTOPrint.DataMember = "ProductDetail"
            RTOPrint.cellSiNo.DataBindings.Add("Text", Ds, "ProductDetail.SiNo")
            RTOPrint.cellCompanyName.DataBindings.Add("Text", Ds, "ProductDetail.Commodity")
            RTOPrint.cellQuantity.DataBindings.Add("Text", Ds, "ProductDetail.Qty")
            RTOPrint.cellAmount.DataBindings.Add("Text", Ds, "ProductDetail.Amount")
            ' The named VB format "Fixed" shows two decimals, so a total amount of 1234.5 prints
            ' as "1234.50".
            RTOPrint.cellTotAmt.Text = Format(lnAmount, "Fixed")
            RTOPrint.cellTotalQty.Text = Format(lnQty, lsFormatOptionQty)


            strStep = "21"
            ' Embeds the detail report built at step 4 in the header report.
            RTOPrint.XrSubreport1.ReportSource = XRep


            strStep = "22"
            Dim lnNoOfEmptyLines As Integer

            lnNoOfEmptyLines = Helper.GetOptionValue(1, 20, Print_StoreCode, Con, Nothing)
            strStep = "23"

            ' The signature line uses the same fallback as the source heading: the brand name if
            ' present, otherwise the client name.
            If lsStoreBrand <> "" Then
                RTOPrint.lblForStoreBrand.Text = "For " & lsStoreBrand
            Else
                RTOPrint.lblForStoreBrand.Text = "For " & lsClientName
            End If

            Return RTOPrint
        Catch Ex As Exception
            Throw New ApplicationException("Error At: " & strStep & "       Error : " & Ex.Message)
        End Try


    End Function


#Region "  Properties "

    Private Print_FilePath As String
    Public Property FilePath() As String Implements Shopaid.Interfaces.IPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Private Print_ImagePath As String
    Public Property ImagePath() As String Implements Shopaid.Interfaces.IPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    Private Print_Mode As String
    Public Property Mode() As String Implements Shopaid.Interfaces.IPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Code of the source store. It drives the Store lookup, the precision and format settings, the
    ''' source address and the option lookup, and it is sent as FromStore in every criteria table.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Date, number and series of the transfer. Together with both store codes they make up the key
    ''' passed to each query and to the detail report.
    ''' </summary>
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property


    ''' <summary>
    ''' Passed only to the detail report builder.
    ''' </summary>
    Private Print_Type As String
    Public Property Type() As String Implements Shopaid.Interfaces.IPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Code of the destination store. It is used for the second store address lookup and is sent as
    ''' ToStore in every criteria table.
    ''' </summary>
    Private Print_ToStoreCode As Integer
    Public Property ToStoreCode() As Integer Implements Shopaid.Interfaces.ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property


#End Region

End Class
