Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' Reads from the shop database, whose connection string is the "Shop" setting in the host
    ''' program's config file. Stored procedures are PostgreSQL functions of schema.sql.
    ''' </summary>
    Public Class Helper

        Private Shared Connection As DbConnection

        Private Shared Function NewConnection() As NpgsqlConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shop").ConnectionString)
        End Function

        ''' <summary>
        ''' The one connection that the prints share. It is opened by the caller.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            If Connection Is Nothing Then
                Connection = NewConnection()
            End If
            Return Connection
        End Function

        ''' <summary>
        ''' The Format pattern for a number with that many decimals: 2 gives "0.00".
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Decimals As Integer) As String
            If Decimals > 0 Then
                Return "0." & New String("0"c, Decimals)
            End If
            Return "0"
        End Function

        ''' <summary>
        ''' The Format pattern for the quantities of the store.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal Con As DbConnection, ByVal Flag1 As Boolean, ByVal StoreCode As Integer, ByVal Flag2 As Boolean, ByVal Value1 As Object, ByVal Flag3 As Boolean, ByVal Value2 As Object) As String
            Dim Cmd As New NpgsqlCommand("SELECT QtyPrecision FROM Store WHERE StoreCode = @StoreCode", Con)
            Cmd.Parameters.AddWithValue("StoreCode", StoreCode)
            Return GetPrecision4FormatFnc(Cmd.ExecuteScalar())
        End Function

        ''' <summary>
        ''' Runs the stored procedure on a connection of its own, with the values in order, and
        ''' returns its text. A failure comes back as its error text.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal Name As String, ByVal ParamArray Values() As Object) As String
            Try
                Using Con As NpgsqlConnection = NewConnection()
                    Con.Open()
                    Dim Cmd As New NpgsqlCommand With {.Connection = Con}
                    For Each Value As Object In Values
                        Cmd.Parameters.AddWithValue(Value)
                    Next
                    Cmd.CommandText = "SELECT " & Name & "(" & String.Join(", ", Enumerable.Range(1, Values.Length).Select(Function(I) "$" & I)) & ")"
                    Return Cmd.ExecuteScalar()
                End Using
            Catch Ex As Exception
                Return Ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Runs the stored procedure with each key of Criteria as the parameter of that name and
        ''' fills Result with its rows.
        ''' </summary>
        Public Shared Sub GetResult(ByVal Con As DbConnection, ByVal Criteria As Hashtable, ByVal Name As String, ByVal Flag As Boolean, ByVal Value1 As Object, ByVal Result As DataSet, ByVal Value2 As Object, ByVal Value3 As Object)
            Dim Cmd As New NpgsqlCommand With {.Connection = Con}
            For Each Key As String In Criteria.Keys
                Cmd.Parameters.AddWithValue(Key, Criteria(Key))
            Next
            Cmd.CommandText = "SELECT * FROM " & Name & "(" & String.Join(", ", Criteria.Keys.Cast(Of String).Select(Function(Key) Key & " => @" & Key)) & ")"
            Call New NpgsqlDataAdapter(Cmd).Fill(Result)
        End Sub

        ''' <summary>
        ''' The value of the option of that group for the store; Nothing when it is not set.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal OptionGroup As Integer, ByVal OptionNumber As Integer, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Value1 As Object) As String
            Dim Cmd As New NpgsqlCommand("SELECT OptionValue FROM StoreOption WHERE OptionGroup = @OptionGroup AND OptionNumber = @OptionNumber AND StoreCode = @StoreCode", Con)
            Cmd.Parameters.AddWithValue("OptionGroup", OptionGroup)
            Cmd.Parameters.AddWithValue("OptionNumber", OptionNumber)
            Cmd.Parameters.AddWithValue("StoreCode", StoreCode)
            Return Cmd.ExecuteScalar()
        End Function

    End Class

End Namespace
