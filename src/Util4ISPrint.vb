Namespace Global.Fennoren.Web
    ''' <summary>
    ''' Data helpers for the print plug-ins: the connection to the database that the host's
    ''' configuration file names "Shopaid", store options, stored functions and amounts in words.
    ''' </summary>
    Public Module Util4ISPrint
        Private ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new, closed connection to the "Shopaid" database; the caller opens it.</summary>
        Public Function GetConnection() As DbConnection
            Return New Npgsql.NpgsqlConnection(Configuration.ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>The store's value of one option, or Nothing where the store has none.</summary>
        Public Function GetOptionValue(ByVal optionType As Integer, ByVal optionId As Integer, ByVal storeCode As Integer, ByVal connection As DbConnection, ByVal transaction As DbTransaction) As Object
            Using command As DbCommand = connection.CreateCommand()
                command.Transaction = transaction
                command.CommandText = "SELECT OptionValue FROM StoreOption WHERE OptionType = @OptionType AND OptionId = @OptionId AND StoreCode = @StoreCode"
                AddParameter(command, "OptionType", optionType)
                AddParameter(command, "OptionId", optionId)
                AddParameter(command, "StoreCode", storeCode)
                Dim value As Object = command.ExecuteScalar()
                If IsDBNull(value) Then Return Nothing
                Return value
            End Using
        End Function

        ''' <summary>Calls the stored function with the store code and returns the text it answers.</summary>
        Public Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal storeCode As Integer) As String
            Using connection As DbConnection = GetConnection()
                connection.Open()
                Using command As DbCommand = connection.CreateCommand()
                    command.CommandType = CommandType.StoredProcedure
                    command.CommandText = procedureName
                    AddParameter(command, "", storeCode)
                    Return CStr(command.ExecuteScalar())
                End Using
            End Using
        End Function

        ''' <summary>The amount in words, Indian style: 1235 gives "Rupees One Thousand Two Hundred Thirty Five Only".</summary>
        Public Function AmountInWords(ByVal amount As Integer) As String
            If amount = 0 Then Return "Rupees Zero Only"
            Return "Rupees " & NumberInWords(amount) & " Only"
        End Function

        Private Function NumberInWords(ByVal number As Integer) As String
            Dim words As String
            If number < 20 Then
                words = Ones(number)
            ElseIf number < 100 Then
                words = Tens(number \ 10) & " " & Ones(number Mod 10)
            ElseIf number < 1000 Then
                words = Ones(number \ 100) & " Hundred " & NumberInWords(number Mod 100)
            ElseIf number < 100000 Then
                words = NumberInWords(number \ 1000) & " Thousand " & NumberInWords(number Mod 1000)
            ElseIf number < 10000000 Then
                words = NumberInWords(number \ 100000) & " Lakh " & NumberInWords(number Mod 100000)
            Else
                words = NumberInWords(number \ 10000000) & " Crore " & NumberInWords(number Mod 10000000)
            End If
            Return words.Trim()
        End Function

        Friend Sub AddParameter(ByVal command As DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As DbParameter = command.CreateParameter()
            parameter.ParameterName = name
            parameter.Value = value
            command.Parameters.Add(parameter)
        End Sub
    End Module
End Namespace
