Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4TOPrint

    ''' <summary>
    ''' The copy of a transfer out as XML, for its prints. Criteria holds the keys ToDate,
    ''' ToNumber, ToStore, FromStore and ToSeries of the transfer.
    ''' </summary>
    Public Class ToPrintHelper

        ''' <summary>
        ''' //TransferOutCopy/TransferOut: the transfer's date, FYear, remarks and totals. It is
        ''' left out when the database does not hold the transfer.
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal Con As DbConnection, ByVal Criteria As Hashtable, ByVal Precision As String, ByVal QtyFormat As String) As String
            Dim Ds As New DataSet
            Helper.GetResult(Con, Criteria, "ssp_TransferOutCopyHeader4Print", True, Nothing, Ds, Nothing, Nothing)
            Return <TransferOutCopy>
                       <%= From Row As DataRow In Ds.Tables(0).Rows Select
                           <TransferOut TransferOutDate=<%= Format(Row("TransferDate"), "dd/MM/yyyy") %> FYear=<%= Row("FYear") %> Remarks=<%= Row("Remarks") %>
                               TotalQty=<%= Format(Row("TotalQty"), QtyFormat) %> TotalAmount=<%= Format(Row("TotalAmount"), Precision) %>/> %>
                   </TransferOutCopy>.ToString
        End Function

        ''' <summary>
        ''' //TransferOutCopy/TransferOutDetail: the transfer's item lines in order.
        ''' </summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal Con As DbConnection, ByVal Criteria As Hashtable, ByVal Mode As Integer, ByVal Precision As String, ByVal QtyFormat As String) As String
            Dim Ds As New DataSet
            Helper.GetResult(Con, Criteria, "ssp_TransferOutCopyDetail4Print", True, Nothing, Ds, Nothing, Nothing)
            Return <TransferOutCopy>
                       <%= From Row As DataRow In Ds.Tables(0).Rows Select
                           <TransferOutDetail SNo=<%= Row("SNo") %> Company=<%= Row("Company") %> ProductName=<%= Row("ProductName") %> BarCode=<%= Row("BarCode") %>
                               MRP=<%= Format(Row("MRP"), Precision) %> Quantity=<%= Format(Row("Quantity"), QtyFormat) %>
                               Price=<%= Format(Row("Price"), Precision) %> Amount=<%= Format(Row("Amount"), Precision) %>/> %>
                   </TransferOutCopy>.ToString
        End Function

    End Class

End Namespace
