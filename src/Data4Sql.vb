Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' A store of the shop, loaded by the criteria "StoreCode=code".
    ''' </summary>
    Public Class Store

        Private StorePrecision As Integer

        Public Sub New(ByVal Criteria As String, ByVal Con As DbConnection)
            Dim Cmd As New NpgsqlCommand("SELECT AmountPrecision FROM Store WHERE StoreCode = @StoreCode", Con)
            Cmd.Parameters.AddWithValue("StoreCode", CInt(Criteria.Split("="c)(1)))
            StorePrecision = Cmd.ExecuteScalar()
        End Sub

        ''' <summary>
        ''' The decimals of the store's amounts.
        ''' </summary>
        Public Function Precision() As Integer
            Return StorePrecision
        End Function

    End Class

    Public Class Setup

        ''' <summary>
        ''' The client's (the company's) name.
        ''' </summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Return New NpgsqlCommand("SELECT ClientName FROM Setup", Con).ExecuteScalar()
        End Function

    End Class

End Namespace
