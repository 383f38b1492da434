Imports System.Net
Imports Fennoren.Web.Help

''' <summary>
''' The page that start.sh serves, and the GRNs that the tests put into its database: store 1 and
''' supplier S001 of db/sample.sql, series "TS", dated 2017-03-04, each test with numbers of its own.
''' </summary>
Module Site
    Public Const Page As String = "http://127.0.0.1:8080/ShowDorrenia.aspx"

    ''' <summary>The request's fields for the test GRN of that number.</summary>
    Public Function GrnFields(ByVal number As Object, Optional ByVal storeCode As Integer = 1) As String
        Return "PrintFormat=Dorrenia&TransactionDate=2017-03-04&TransactionSeries=TS&TransactionNumber=" & number & "&StoreCode=" & storeCode
    End Function

    Public Function Post(ByVal fields As String) As String
        Using client As New WebClient
            client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            Return client.UploadString(Page, fields)
        End Using
    End Function

    Public Function GetPage(ByVal query As String) As String
        Using client As New WebClient
            Return client.DownloadString(Page & "?" & query)
        End Using
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As DbConnection = Helper.GetConnection()
            connection.Open()
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    Dim parameter As DbParameter = command.CreateParameter()
                    parameter.ParameterName = "p" & i
                    parameter.Value = values(i)
                    command.Parameters.Add(parameter)
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Puts a GRN into the posted tables, or the temporary ones, with three lines in two tax groups
    ''' and two additional costs (25 and 5). Pairs of column name and value replace the header's defaults.
    ''' </summary>
    Public Sub AddGrn(ByVal number As Integer, ByVal temporary As Boolean, ByVal ParamArray changes() As Object)
        Dim header As New Dictionary(Of String, Object) From {
            {"StoreCode", 1}, {"GRNSeries", "TS"}, {"GRNNumber", number}, {"GRNDate", "2017-03-04"}, {"GRNTime", "09:30"},
            {"SupplierCode", "S001"}, {"InvoiceNumber", "INV-7"}, {"InvoiceDate", "2017-03-01"}, {"InvoiceAmount", 1020},
            {"NetAmount", 1000}, {"GrossAmount", 800}, {"OtherDebits", 50}, {"OtherCredits", 10}, {"DueDate", "2017-04-03"},
            {"PONumber", "PO-9"}, {"PODate", "2017-02-20"}, {"TotalItems", 3}, {"TotalQuantity", 30}, {"UserName", "clerk"}}
        For i As Integer = 0 To changes.Length - 1 Step 2
            header(CStr(changes(i))) = changes(i + 1)
        Next
        Dim prefix As String = If(temporary, "Temp", "")
        Execute("REPLACE INTO " & prefix & "GRNHeader (" & String.Join(", ", header.Keys) & ") VALUES (" &
                String.Join(", ", header.Keys.Select(Function(key, i) "@p" & i)) & ")", header.Values.ToArray())
        Dim lines As String = "REPLACE INTO " & prefix & "GRNDetail (StoreCode, GRNSeries, GRNNumber, GRNDate, LineNumber, ProductCode, " &
            "ProductName, StockReceived, Amount, AmountAftWithExchange, TotalTax, TotalAmount, PTax) VALUES (@p0, 'TS', @p1, '2017-03-04', @p2, @p3, @p4, 10, @p5, @p5, @p6, @p7, @p8)"
        Execute(lines, header("StoreCode"), number, 1, "P1", "Tea", 100, 5, 105, "VAT 5%")
        Execute(lines, header("StoreCode"), number, 2, "P2", "Salt", 200, 24, 224, "VAT 12%")
        Execute(lines, header("StoreCode"), number, 3, "P3", "Sugar", 200, 10, 210, "VAT 5%")
        Execute("REPLACE INTO AdditionalCost VALUES (@p0, 'TS', @p1, '2017-03-04', 'Freight', 25), (@p0, 'TS', @p1, '2017-03-04', 'Loading', 5)",
                header("StoreCode"), number)
    End Sub
End Module
