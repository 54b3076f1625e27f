Imports System.Configuration
Imports System.Data.Common
Imports System.Web
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>Database and formatting helpers shared by the print pages.</summary>
    Public Class Helper

        ''' <summary>A new, closed connection to the database named by the POPrint connection string.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("POPrint").ConnectionString)
        End Function

        ''' <summary>
        ''' The store's precision as a format: "0.00" for 2, "0" for 0; with ForReport, the
        ''' report binding form ("{0:0.00}").
        ''' </summary>
        Public Shared Function GetPrecision4XtraReports(ByVal Con As DbConnection, ByVal ForReport As Boolean, ByVal StoreCode As Integer) As String
            Dim Precision As Integer
            Using Cmd As DbCommand = CreateCommand(Con, "SELECT store_precision FROM store WHERE store_code = @StoreCode", False, New Hashtable From {{"StoreCode", StoreCode}})
                Precision = CInt(Cmd.ExecuteScalar())
            End Using
            If ForReport Then Return GetStorePrecision4Reports(Precision)
            Return GetPrecision4FormatFnc(Precision)
        End Function

        ''' <summary>The format for VB's Format function: "0" followed by Precision decimals.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Precision As Object) As String
            If CInt(Precision) <= 0 Then Return "0"
            Return "0." & New String("0"c, CInt(Precision))
        End Function

        ''' <summary>The report binding format, e.g. "{0:0.00}" for 2.</summary>
        Public Shared Function GetStorePrecision4Reports(ByVal Precision As Object) As String
            Return "{0:" & GetPrecision4FormatFnc(Precision) & "}"
        End Function

        ''' <summary>
        ''' Calls a procedure on a connection of its own, with the values by position, and
        ''' returns the XML text it gives, or the error text.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcName As String, ByVal ParamArray Values() As Object) As String
            Try
                Using Con As DbConnection = GetConnection()
                    Con.Open()
                    Using Cmd As DbCommand = Con.CreateCommand()
                        Cmd.CommandText = ProcName
                        Cmd.CommandType = CommandType.StoredProcedure
                        For Each Value As Object In Values
                            Dim Param As DbParameter = Cmd.CreateParameter()
                            Param.Value = Value
                            Cmd.Parameters.Add(Param)
                        Next
                        Return Convert.ToString(Cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Runs CommandText with the Hashtable's keys as parameter names and fills Result with
        ''' its rows, in the table TableName where one is given.
        ''' </summary>
        Public Shared Sub GetTaxBreakUpResult(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal CommandText As String, ByVal IsStoredProcedure As Boolean,
                                              ByVal Trans As DbTransaction, ByVal Result As DataSet, ByVal TableName As String, ByVal CommandTimeout As Integer)
            Using Cmd As DbCommand = CreateCommand(Con, CommandText, IsStoredProcedure, Params)
                Cmd.Transaction = Trans
                If CommandTimeout > 0 Then Cmd.CommandTimeout = CommandTimeout
                Using Reader As DbDataReader = Cmd.ExecuteReader()
                    Result.Tables.Add(If(String.IsNullOrEmpty(TableName), "Table", TableName)).Load(Reader)
                End Using
            End Using
        End Sub

        ''' <summary>The error as HTML, its message encoded.</summary>
        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal Format As ErrorMsgFormat) As String
            Return "<div class=""error""><b>Error:</b> " & HttpUtility.HtmlEncode(ex.Message) & "</div>"
        End Function

        ''' <summary>A command on Con whose parameters are the Hashtable's keys and values.</summary>
        Friend Shared Function CreateCommand(ByVal Con As DbConnection, ByVal CommandText As String, ByVal IsStoredProcedure As Boolean, ByVal Params As Hashtable) As DbCommand
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = CommandText
            If IsStoredProcedure Then Cmd.CommandType = CommandType.StoredProcedure
            For Each Key As String In Params.Keys
                Dim Param As DbParameter = Cmd.CreateParameter()
                Param.ParameterName = Key
                Param.Value = Params(Key)
                Cmd.Parameters.Add(Param)
            Next
            Return Cmd
        End Function

    End Class

End Namespace
