' Stand-in for the host's database helper: connections to the PostgreSQL database that
' stubs/Database loads, its functions and the per-store option values.
Imports Npgsql

Namespace Fennoren.Web.Help
    Public Class Helper
        ''' <summary>The setting that holds the database's connection string.</summary>
        Private Const ConnectionSetting As String = "FENNOREN_DB"

        ''' <summary>A new, closed connection to the database that the setting names.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(Environment.GetEnvironmentVariable(ConnectionSetting))
        End Function

        ''' <summary>
        ''' Calls the database function with the values as its parameters and returns its result
        ''' as text: empty where it returns nothing, the error's message where the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal ParamArray values() As Object) As String
            Try
                Using connection As DbConnection = GetConnection()
                    connection.Open()
                    Dim names As IEnumerable(Of String) = Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i)
                    Return ExecuteText(connection, Nothing, "SELECT " & name & "(" & String.Join(", ", names) & ")", values)
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>The store's value for the option key, empty where none is set.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal connection As DbConnection, ByVal transaction As DbTransaction) As String
            Return ExecuteText(connection, transaction, "SELECT ParamValue FROM StoreOption WHERE ParamKey = @p0 AND StoreCode = @p1", key, storeCode)
        End Function

        ''' <summary>Runs the query with the values as @p0, @p1, ... and returns its first value as text.</summary>
        Friend Shared Function ExecuteText(ByVal connection As DbConnection, ByVal transaction As DbTransaction, ByVal sql As String, ByVal ParamArray values() As Object) As String
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                command.Transaction = transaction
                For i As Integer = 0 To values.Length - 1
                    Dim parameter As DbParameter = command.CreateParameter()
                    parameter.ParameterName = "p" & i
                    parameter.Value = values(i)
                    command.Parameters.Add(parameter)
                Next
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
