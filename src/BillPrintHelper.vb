Namespace Global.Fennoren.Web.Util4BillPrint

    ''' <summary>
    ''' Calls the bill procedures. Each returns the procedure's XML text or, when the call fails, the
    ''' error's message; none closes a connection it was given.
    ''' </summary>
    Public Class BillPrintHelper

        ''' <summary>decimals: the number of decimal places to which the procedure rounds the amounts.</summary>
        Public Shared Function GetBillCopyHeader4Print(con As DbConnection, params As Hashtable, decimals As Integer) As String
            Return CallWithKeys(con, "ssp_BillCopyHeader4Print", params, decimals)
        End Function

        ''' <summary>decimals: the number of decimal places to which the procedure rounds the amounts.</summary>
        Public Shared Function GetBillCopyDetail4Print(con As DbConnection, params As Hashtable, decimals As Integer) As String
            Return CallWithKeys(con, "ssp_BillCopyDetail4Print", params, decimals)
        End Function

        ''' <summary>Calls the named procedure on a connection of its own with the one value as its parameter.</summary>
        Public Shared Function GetResult4StoredProcedure(name As String, value As Object) As String
            Using con As DbConnection = Help.Helper.GetConnection()
                Try
                    con.Open()
                Catch ex As Exception
                    Return ex.Message
                End Try
                Return Execute(con, name, Shopaid.Data4Sql.Factory.CreateParameter(con, "", value))
            End Using
        End Function

        Private Shared Function CallWithKeys(con As DbConnection, name As String, params As Hashtable, decimals As Integer) As String
            Dim parameters As New List(Of DbParameter)
            For Each key In params.Keys
                parameters.Add(Shopaid.Data4Sql.Factory.CreateParameter(con, CStr(key), params(key)))
            Next
            parameters.Add(Shopaid.Data4Sql.Factory.CreateParameter(con, "Decimals", decimals))
            Return Execute(con, name, parameters.ToArray())
        End Function

        Private Shared Function Execute(con As DbConnection, name As String, ParamArray parameters() As DbParameter) As String
            Try
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = name
                    cmd.Parameters.AddRange(parameters)
                    Return CStr(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
