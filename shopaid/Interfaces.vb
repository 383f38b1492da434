Namespace Shopaid.Interfaces

    ''' <summary>
    ''' A print format: it is given one transaction by store code, series, number and date, and
    ''' CreatePrint returns its filled report.
    ''' </summary>
    Public Interface IInvoicePrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property isTempGRN() As Boolean
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property [Type]() As String
    End Interface

    Public Class InvoiceFormatFactory

        ''' <summary>
        ''' Creates the print format whose class bears the format name, from the loaded assemblies
        ''' that build on this library.
        ''' </summary>
        Public Shared Function PlugFormat(ByVal formatName As String) As IInvoicePrint
            Dim library As String = GetType(IInvoicePrint).Assembly.GetName().Name
            For Each loaded As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If loaded.IsDynamic OrElse Not loaded.GetReferencedAssemblies().Any(Function(name) name.Name = library) Then Continue For
                For Each format As Type In loaded.GetExportedTypes()
                    If format.Name = formatName AndAlso GetType(IInvoicePrint).IsAssignableFrom(format) Then
                        Return CType(Activator.CreateInstance(format), IInvoicePrint)
                    End If
                Next
            Next
            Throw New ArgumentException("No print format is named '" & formatName & "'.")
        End Function
    End Class

End Namespace
