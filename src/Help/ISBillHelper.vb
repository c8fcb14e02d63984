Namespace Global.Fennoren.Web.Help.Helper
    ''' <summary>Reads an internal sales bill for printing.</summary>
    Public Class ISBillHelper
        ''' <summary>
        ''' Calls ssp_GetISPrint4Mirevio on the open connection with one named parameter for each
        ''' entry of the table, and returns the rows it answers, in order, inside one element named
        ''' after the section.
        ''' </summary>
        Public Shared Function GetISPrint4Mirevio(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal section As String) As String
            Dim result As New Text.StringBuilder("<" & section & ">")
            Using command As DbCommand = connection.CreateCommand()
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "ssp_GetISPrint4Mirevio"
                For Each entry As DictionaryEntry In parameters
                    AddParameter(command, entry.Key, entry.Value)
                Next
                Using reader As DbDataReader = command.ExecuteReader()
                    While reader.Read()
                        result.Append(reader.GetString(0))
                    End While
                End Using
            End Using
            Return result.Append("</" & section & ">").ToString()
        End Function
    End Class
End Namespace
