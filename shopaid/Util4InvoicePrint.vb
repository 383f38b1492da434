Imports Fennoren.Web.Help

Namespace Web.Util4InvoicePrint

    ''' <summary>
    ''' Reads one GRN, posted or temporary, for printing: each call returns the XML of a data set that
    ''' holds the header row or the product lines. The parameters are gDate, gSeries, gNumber and SCode.
    ''' </summary>
    Public Class InvoicePrintHelper

        Public Shared Function GetInvoiceCopyHeader4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable) As String
            Return GetXml(connection, parameters, "ssp_GetGRNHeader4Print")
        End Function

        ''' <summary>copyNumber is the copy being printed; every copy has the same lines.</summary>
        Public Shared Function GetInvoiceCopyDetail4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal copyNumber As Integer) As String
            Return GetXml(connection, parameters, "ssp_GetGRNDetail4Print")
        End Function

        Public Shared Function GetTempInvoiceCopyHeader4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable) As String
            Return GetXml(connection, parameters, "ssp_GetTempGRNHeader4Print")
        End Function

        Public Shared Function GetTempInvoiceCopyDetail4Print(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal copyNumber As Integer) As String
            Return GetXml(connection, parameters, "ssp_GetTempGRNDetail4Print")
        End Function

        Private Shared Function GetXml(ByVal connection As DbConnection, ByVal parameters As Hashtable, ByVal procedureName As String) As String
            Dim result As New DataSet
            Helper.GetResult(connection, parameters, procedureName, True, Nothing, result, Nothing, Nothing)
            Return result.GetXml()
        End Function
    End Class

End Namespace
