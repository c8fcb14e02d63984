''' <summary>Puts the stores, options and bills that a test prints into the local database.</summary>
Module TestDatabase
    ''' <summary>Runs the SQL with the values as the parameters @p0, @p1 and on.</summary>
    Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As DbConnection = GetConnection()
            connection.Open()
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    AddParameter(command, "p" & i, If(values(i), DBNull.Value))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Inserts one row: the column names and their values, in turn.</summary>
    Sub Insert(ByVal table As String, ByVal ParamArray columnsAndValues() As Object)
        Dim columns As New List(Of String), names As New List(Of String), values As New List(Of Object)
        For i As Integer = 0 To columnsAndValues.Length - 1 Step 2
            columns.Add(CStr(columnsAndValues(i)))
            names.Add("@p" & values.Count)
            values.Add(columnsAndValues(i + 1))
        Next
        Execute("INSERT INTO " & table & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", names) & ")", values.ToArray())
    End Sub

    ''' <summary>Removes these stores with their options and bills, so that a test can insert them anew.</summary>
    Sub ResetStores(ByVal ParamArray storeCodes() As Integer)
        Execute("DELETE FROM StoreOption WHERE StoreCode = ANY(@p0)", storeCodes)
        Execute("DELETE FROM ISBill WHERE SCode = ANY(@p0)", storeCodes)
        Execute("DELETE FROM Store WHERE StoreCode = ANY(@p0)", storeCodes)
    End Sub

    ''' <summary>A bill line: LineNumber, ChapterNumber, Commodity, Quantity, MRPValue, AccessableValue, CenVAT, EduCESS, ShEduCESS, Total.</summary>
    Sub InsertLine(ByVal storeCode As Integer, ByVal billDate As Date, ByVal series As String, ByVal number As Integer, ByVal ParamArray line() As Object)
        Execute("INSERT INTO ISBillLine VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)", _
            New Object() {storeCode, billDate, series, number}.Concat(line).ToArray())
    End Sub

    ''' <summary>Prints the bill as the host does: through IISPrint.</summary>
    Function PrintBill(ByVal storeCode As Integer, ByVal billDate As Date, ByVal series As String, ByVal number As Integer, ByVal mode As String) As RISHeaderPrint4MirevioNew
        Dim print As IISPrint = New WelmeRo
        print.StoreCode = storeCode
        print.TransactionDate = billDate
        print.TransactionSeries = series
        print.TransactionNumber = number
        print.Mode = mode
        Return CType(print.CreatePrint(), RISHeaderPrint4MirevioNew)
    End Function
End Module
