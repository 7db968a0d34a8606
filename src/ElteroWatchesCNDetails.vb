Imports System.Data.Common
Imports System.IO
Imports System.Xml
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TOPrint
Imports Fennoren.Shopaid.Data4Sql

''' <summary>
''' Builds the detail report of a transfer, the RTOPrint4Details that Eltero embeds in the note:
''' the sending store, the receiving store as the party, a row for each item line, the totals and
''' the remarks. A failure is left to the caller.
''' </summary>
Public Class ElteroWatchesCNDetails

    Public Property StoreCode As Integer
    Public Property ToStoreCode As Integer
    Public Property TransactionDate As Date
    Public Property TransactionNumber As Integer
    Public Property TransactionSeries As String
    Public Property Type As String

    Public Function CreatePrint() As RTOPrint4Details
        Dim Con As DbConnection = Helper.GetConnection
        If Con.State <> ConnectionState.Open Then
            Con.Open()
        End If

        Dim Store As New Store("StoreCode=" & StoreCode, Con)
        Dim lsPrecision As String = Helper.GetPrecision4FormatFnc(Store.Precision())
        Dim lsFormatOptionQty As String = Helper.GetPrecision4XtraReportQty(Con, False, StoreCode, False, Nothing, False, Nothing)

        Dim Criteria As New Hashtable
        Criteria.Add("ToDate", TransactionDate)
        Criteria.Add("ToNumber", TransactionNumber)
        Criteria.Add("ToStore", ToStoreCode)
        Criteria.Add("FromStore", StoreCode)
        Criteria.Add("ToSeries", TransactionSeries)
        Dim lxdDoc As New XmlDocument
        lxdDoc.LoadXml(ToPrintHelper.GetTransferOutCopyHeader4Print(Con, Criteria, lsPrecision, lsFormatOptionQty))
        Dim lxnTransferOut As XmlNode = lxdDoc.SelectSingleNode("//TransferOutCopy/TransferOut")
        Dim Ds As New DataSet
        Ds.ReadXml(New StringReader(ToPrintHelper.GetTransferOutCopyDetail4Print(Con, Criteria, 0, lsPrecision, lsFormatOptionQty)))

        Dim FromStore As XmlNode = GetStoreNode(StoreCode)
        Dim ToStore As XmlNode = GetStoreNode(ToStoreCode)

        Dim RTOPrint As New RTOPrint4Details
        If FromStore.Attributes("StoreBrandName").Value <> "" Then
            RTOPrint.lblStoreBrandName.Text = FromStore.Attributes("StoreBrandName").Value
        Else
            RTOPrint.lblStoreBrandName.Text = Setup.GetClientName(Con)
        End If
        RTOPrint.lblStoreBrandNameFooter.Text = RTOPrint.lblStoreBrandName.Text
        RTOPrint.lblStoreDetails.Text = GetAddress(FromStore)
        RTOPrint.lblTitle.Text = Type

        If ToStore.Attributes("StoreBrandName").Value <> "" Then
            RTOPrint.lblSupplierName.Text = ToStore.Attributes("StoreBrandName").Value
        Else
            RTOPrint.lblSupplierName.Text = ToStore.Attributes("StoreName").Value
        End If
        RTOPrint.lblSupAddress.Text = GetAddress(ToStore)
        RTOPrint.lblSupTIN.Text = ToStore.Attributes("TINNumber").Value
        RTOPrint.lblToCst.Text = ToStore.Attributes("CSTNumber").Value

        RTOPrint.lblGRNDate.Text = lxnTransferOut.Attributes("TransferOutDate").Value
        RTOPrint.lblGRNno.Text = TransactionSeries & TransactionNumber
        RTOPrint.lblRemarks.Text = lxnTransferOut.Attributes("Remarks").Value
        RTOPrint.cellTotalQty.Text = lxnTransferOut.Attributes("TotalQty").Value
        RTOPrint.lblTotalAmt.Text = lxnTransferOut.Attributes("TotalAmount").Value

        RTOPrint.DataSource = Ds
        RTOPrint.DataMember = "TransferOutDetail"
        RTOPrint.cellSNo.DataBindings.Add("Text", Ds, "TransferOutDetail.SNo")
        RTOPrint.cellCompanyName.DataBindings.Add("Text", Ds, "TransferOutDetail.Company")
        RTOPrint.cellPName.DataBindings.Add("Text", Ds, "TransferOutDetail.ProductName")
        RTOPrint.CellBarCode.DataBindings.Add("Text", Ds, "TransferOutDetail.BarCode")
        RTOPrint.cellMRP.DataBindings.Add("Text", Ds, "TransferOutDetail.MRP")
        RTOPrint.cellQty.DataBindings.Add("Text", Ds, "TransferOutDetail.Quantity")
        RTOPrint.CellPrice.DataBindings.Add("Text", Ds, "TransferOutDetail.Price")
        RTOPrint.cellAmount.DataBindings.Add("Text", Ds, "TransferOutDetail.Amount")
        Return RTOPrint
    End Function

    ''' <summary>
    ''' The Store node of ssp_GetStoreDetails4PrintOut; its error text is thrown as in Eltero.
    ''' </summary>
    Private Function GetStoreNode(ByVal Code As Integer) As XmlNode
        Dim lsStrStoreDetails As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Code)
        If Not lsStrStoreDetails.Contains("<StoreDetails>") Then
            Throw New ApplicationException(lsStrStoreDetails & "-ssp_GetStoreDetails4PrintOut")
        End If
        Dim lxdDocStoreDet As New XmlDocument
        lxdDocStoreDet.LoadXml(lsStrStoreDetails)
        Return lxdDocStoreDet.SelectSingleNode("//StoreDetails/Store")
    End Function

    ''' <summary>
    ''' The store's non-empty address parts on one line, the city as "City - Pincode".
    ''' </summary>
    Private Function GetAddress(ByVal Store As XmlNode) As String
        Dim City As String = Store.Attributes("CityName").Value
        If City <> "" AndAlso Store.Attributes("Pincode").Value <> "" Then
            City = City & " - " & Store.Attributes("Pincode").Value
        End If
        Dim Parts() As String = {Store.Attributes("Address1").Value, Store.Attributes("Address2").Value, Store.Attributes("Address3").Value, City}
        Return String.Join(", ", Parts.Where(Function(Part) Part <> ""))
    End Function

End Class
