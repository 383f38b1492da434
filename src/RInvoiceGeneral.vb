Imports DevExpress.XtraReports.UI
Imports System.Security.Principal
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports System.Data.Sql
Partial Public Class RInvoiceGeneral
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' This is bound by its Handles clause, so it runs before each print of CellTotMRP.
    ''' </summary>
    Private Sub CellTotMRP_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CellTotMRP.BeforePrint

    End Sub

End Class
