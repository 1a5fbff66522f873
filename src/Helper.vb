Namespace Global.Fennoren.Web.Help

    Public Enum ErrorMsgFormat
        Html
    End Enum

    ''' <summary>
    ''' Database and error helpers shared by the page and the print plug-in.
    ''' </summary>
    Public NotInheritable Class Helper

        ''' <summary>
        ''' A new, closed connection made from the connection string "IndentPrint" of the program's config file.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New MySqlConnection(ConfigurationManager.ConnectionStrings("IndentPrint").ConnectionString)
        End Function

        ''' <summary>
        ''' Calls the stored procedure with the value as its one parameter and returns its result, or the
        ''' failure's message.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using con As DbConnection = GetConnection(), cmd As DbCommand = con.CreateCommand()
                    cmd.CommandText = "CALL `" & procedureName & "`(@value)"
                    Dim param As DbParameter = cmd.CreateParameter()
                    param.ParameterName = "@value"
                    param.Value = value
                    cmd.Parameters.Add(param)
                    con.Open()
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal format As ErrorMsgFormat) As String
            Return "<p>" & HttpUtility.HtmlEncode(ex.Message) & "</p>"
        End Function

    End Class

End Namespace
