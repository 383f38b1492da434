Imports System.Configuration

Namespace Web.Help

    Public Enum ModuleId
        Material = 1
        [Option] = 2
    End Enum

    Public Enum OptionId
        SNP_OPTION_FOR_PRECISION_VALUE = 1
        EnableWatermarkCancel = 2
        WaterMarkText = 3
    End Enum

    Public Class Helper

        ''' <summary>A new, closed connection from the connection string "Shopaid" of the application's config.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Shopaid")
            Dim connection As DbConnection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection()
            connection.ConnectionString = setting.ConnectionString
            Return connection
        End Function

        ''' <summary>The store's value of an option, or "" when the store has none.</summary>
        Public Shared Function GetOptionValue(ByVal moduleId As ModuleId, ByVal optionId As OptionId, ByVal storeCode As Integer, _
                                              ByVal connection As DbConnection, ByVal transaction As DbTransaction) As String
            Using command As DbCommand = connection.CreateCommand()
                command.Transaction = transaction
                command.CommandText = "SELECT OptionValue FROM Options WHERE ModuleId = @ModuleId AND OptionId = @OptionId AND StoreCode = @StoreCode"
                AddParameter(command, "ModuleId", CInt(moduleId))
                AddParameter(command, "OptionId", CInt(optionId))
                AddParameter(command, "StoreCode", storeCode)
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The format string of Format for a number of decimals: 2 gives "0.00", 0 gives "0".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then Return "0"
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>The same precision as a report's format string: 2 gives "{0:0.00}".</summary>
        Public Shared Function GetStorePrecision4Reports(ByVal precision As Integer) As String
            Return "{0:" & GetPrecision4FormatFnc(precision) & "}"
        End Function

        ''' <summary>The format string of the transaction precision, the setting "TransactionPrecision".</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return GetPrecision4FormatFnc(CInt(ConfigurationManager.AppSettings("TransactionPrecision")))
        End Function

        ''' <summary>
        ''' Calls a procedure with one value on a connection of its own and returns the text that it
        ''' selects; an error comes back as its message.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using connection As DbConnection = GetConnection()
                    connection.Open()
                    Using command As DbCommand = connection.CreateCommand()
                        command.CommandText = "CALL " & procedureName & "(@value)"
                        AddParameter(command, "value", value)
                        Return Convert.ToString(command.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Runs a command, the keys of the parameters being their names, and fills its first result
        ''' into the data set as the table tableName ("Table" when Nothing). Returns the rows read.
        ''' </summary>
        Public Shared Function GetResult(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal commandText As String, _
                                         ByVal isStoredProcedure As Boolean, ByVal transaction As DbTransaction, ByVal dataSet As DataSet, _
                                         ByVal tableName As String, ByVal commandTimeout As Object) As Integer
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = commandText
                command.Transaction = transaction
                If isStoredProcedure Then command.CommandType = CommandType.StoredProcedure
                If commandTimeout IsNot Nothing Then command.CommandTimeout = CInt(commandTimeout)
                For Each parameter As DictionaryEntry In parameters
                    AddParameter(command, CStr(parameter.Key), parameter.Value)
                Next
                Dim table As New DataTable(If(tableName, "Table"))
                Using reader As DbDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
                dataSet.Tables.Add(table)
                Return table.Rows.Count
            End Using
        End Function

        Private Shared Sub AddParameter(ByVal command As DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As DbParameter = command.CreateParameter()
            parameter.ParameterName = name
            parameter.Value = value
            command.Parameters.Add(parameter)
        End Sub
    End Class

End Namespace
