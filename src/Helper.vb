Imports System.Configuration
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>The web application's database helpers that the print uses.</summary>
    Public Module Helper

        ''' <summary>A new, closed connection to the database that the "Shopaid" connection string of the configuration names.</summary>
        Public Function GetConnection() As Common.DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>Calls the procedure with one value on a connection of its own and returns its text, or the error text.</summary>
        Public Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As String) As String
            Try
                Using Con As Common.DbConnection = GetConnection()
                    Con.Open()
                    Return GetProcedureText(Con, ProcedureName, New Hashtable From {{"", Value}})
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Calls the procedure on the open connection with each entry as a parameter, named by its key
        ''' (a blank key passes the value by position), and returns the text it answers; where the call
        ''' fails or answers nothing, an error text.
        ''' </summary>
        Friend Function GetProcedureText(ByVal Con As Common.DbConnection, ByVal ProcedureName As String, ByVal ParamTable As Hashtable) As String
            Try
                Using Cmd As Common.DbCommand = Con.CreateCommand()
                    Cmd.CommandType = CommandType.StoredProcedure
                    Cmd.CommandText = ProcedureName
                    For Each Entry As DictionaryEntry In ParamTable
                        Dim Param As Common.DbParameter = Cmd.CreateParameter()
                        Param.ParameterName = CStr(Entry.Key)
                        Param.Value = Entry.Value
                        Cmd.Parameters.Add(Param)
                    Next
                    Dim Result As Object = Cmd.ExecuteScalar()
                    If Result Is Nothing OrElse IsDBNull(Result) Then
                        Return "No data found"
                    End If
                    Return CStr(Result)
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Module

End Namespace
