Namespace Global.Fennoren.Web.Help

    Public Class Helper

        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' A new, closed connection to the database named by the "BillPrint" connection string.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            ' The bill procedures are functions: with this switch Npgsql calls them with SELECT, not CALL.
            AppContext.SetSwitch("Npgsql.EnableStoredProcedureCompatMode", True)
            Return New Npgsql.NpgsqlConnection(Configuration.ConfigurationManager.ConnectionStrings("BillPrint").ConnectionString)
        End Function

        Public Shared Function GetCommand() As DbCommand
            Return New Npgsql.NpgsqlCommand()
        End Function

        ''' <summary>
        ''' The amount in words, in rupees and paise with Indian grouping: "1234.50" gives
        ''' "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(amount As String) As String
            Dim total As Decimal = Math.Round(CDec(Val(amount)), 2)
            Dim rupees As Long = CLng(Math.Truncate(total))
            Dim paise As Long = CLng((total - rupees) * 100)
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", InWords(rupees))
            If paise <> 0 Then words &= " and " & InWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function InWords(number As Long) As String
            If number < 20 Then Return Ones(CInt(number))
            If number < 100 Then Return Trim(Tens(CInt(number \ 10)) & " " & Ones(CInt(number Mod 10)))
            If number < 1000 Then Return Trim(Ones(CInt(number \ 100)) & " Hundred " & InWords(number Mod 100))
            If number < 100000 Then Return Trim(InWords(number \ 1000) & " Thousand " & InWords(number Mod 1000))
            If number < 10000000 Then Return Trim(InWords(number \ 100000) & " Lakh " & InWords(number Mod 100000))
            Return Trim(InWords(number \ 10000000) & " Crore " & InWords(number Mod 10000000))
        End Function

    End Class

    Public Class Setup

        ''' <summary>The client's name, from the one-row setup table, read on the given open connection.</summary>
        Public Shared Function GetClientName(con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT client_name FROM client_setup"
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
