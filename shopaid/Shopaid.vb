Namespace Shopaid

    Public Class Setup

        ''' <summary>The client's name, as the reports print it.</summary>
        Public Shared Function GetClientName(ByVal connection As DbConnection) As String
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT ClientName FROM Client"
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function
    End Class

End Namespace

Namespace Shopaid.Data4Sql

    ''' <summary>The one store that a where clause such as "StoreCode=1" selects.</summary>
    Public Class Store
        Private ReadOnly storePrecision As Integer

        Public Sub New(ByVal whereClause As String, ByVal connection As DbConnection)
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT StorePrecision FROM Store WHERE " & whereClause
                storePrecision = CInt(command.ExecuteScalar())
            End Using
        End Sub

        ''' <summary>The number of decimals of the store's amounts.</summary>
        Public ReadOnly Property Precision() As Integer
            Get
                Return storePrecision
            End Get
        End Property
    End Class

End Namespace
