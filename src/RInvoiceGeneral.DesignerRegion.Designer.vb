Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class RInvoiceGeneral
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

#End Region

End Class
