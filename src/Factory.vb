Namespace Global.Fennoren.Shopaid.Data4Sql

    Public Class Factory

        ''' <summary>A parameter of the connection's provider; an empty name makes it bind by position.</summary>
        Public Shared Function CreateParameter(con As DbConnection, name As String, value As Object) As DbParameter
            Using cmd As DbCommand = con.CreateCommand()
                Dim parameter As DbParameter = cmd.CreateParameter()
                parameter.ParameterName = name
                parameter.Value = value
                Return parameter
            End Using
        End Function

    End Class

End Namespace
