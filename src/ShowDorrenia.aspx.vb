' Builds and shows an invoice report from request parameters. Page_Load copies the transaction
' fields into ViewState, asks InvoiceFormatFactory for the IInvoicePrint matching PrintFormat,
' fills that object's properties, and hands its CreatePrint result to rptViewer. A database
' connection is opened first and closed in Finally. Errchk records the last step reached so that a
' failure message shows where it stopped.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Web.ASPxEditors
Imports System.Web.UI
Imports Fennoren.Shopaid.Interfaces
Imports System.Data
Imports System.Data.Common
Imports Fennoren.Web.Help

Partial Public Class ShowDorrenia
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Conn As DbConnection, Errchk As String = "", times As Integer = 0
        Try
            Errchk = "1"
            Conn = Helper.GetConnection
            If Conn.State <> ConnectionState.Open Then Conn.Open()
            ' The six transaction fields come either all from the posted form or all from the
            ' query string. The form is used only when it carries a non-empty TransactionNumber.
            If Request.Form("TransactionNumber") Is Nothing = False AndAlso Request.Form("TransactionNumber") <> "" Then
                ViewState("PrintFormat") = Request.Form("PrintFormat")
                ViewState("TransactionDate") = Request.Form("TransactionDate")
                ViewState("TransactionNumber") = Request.Form("TransactionNumber")
                ViewState("StoreCode") = Request.Form("StoreCode")
                ViewState("TransactionSeries") = Request.Form("TransactionSeries")
                ViewState("Type") = Request.Form("Type")
            Else
                ViewState("PrintFormat") = Request.QueryString("PrintFormat")
                ViewState("TransactionDate") = Request.QueryString("TransactionDate")
                ViewState("TransactionNumber") = Request.QueryString("TransactionNumber")
                ViewState("StoreCode") = Request.QueryString("StoreCode")
                ViewState("TransactionSeries") = Request.QueryString("TransactionSeries")
                ViewState("Type") = Request.QueryString("Type")
            End If
            If Request.Form("TerminalNumber") IsNot Nothing Then
                ViewState("TerminalNumber") = Request.Form("TerminalNumber")
            Else
                ' Defaults to terminal 1 when the form doesn't post one. The remaining fields
                ' below are read only from the form.
                ViewState("TerminalNumber") = 1
            End If
            If Request.Form("FilePath") IsNot Nothing Then
                ViewState("FilePath") = Request.Form("FilePath")
            Else
                ViewState("FilePath") = ""
            End If
            If Request.Form("ImagePath") IsNot Nothing Then
                ViewState("ImagePath") = Request.Form("ImagePath")
            Else
                ViewState("ImagePath") = ""
            End If
            If Request.Form("Mode") IsNot Nothing Then
                ViewState("Mode") = Request.Form("Mode")
            Else
                ViewState("Mode") = ""
            End If
            ' Overwrites the Type set above, so a request that has Type only in its query string
            ' ends up with an empty Type.
            If Request.Form("Type") IsNot Nothing Then
                ViewState("Type") = Request.Form("Type")
            Else
                ViewState("Type") = ""
            End If
            If Request.Form("isTempGRN") IsNot Nothing Then
                ViewState("isTempGRN") = Request.Form("isTempGRN")
            Else
                ViewState("isTempGRN") = ""
            End If
            Errchk = "3"

            Dim InvoicePrint As IInvoicePrint = InvoiceFormatFactory.PlugFormat(ViewState("PrintFormat"))
            Errchk = "4"
            With InvoicePrint
                Errchk = "5"
                ' The date is converted here before the assignment, so a bad date leaves Errchk at
                ' "5". After that, "5.1" to "5.4" each mark the conversion that failed. For
                ' example, "5.3" means StoreCode was not an integer.
                Errchk = "Trandate" & CType(ViewState("TransactionDate"), Date) & _
                      "Trannumber" & ViewState("TransactionNumber")
                .TransactionDate = CType(ViewState("TransactionDate"), Date)
                Errchk = "5.1"
                .TransactionNumber = CInt(ViewState("TransactionNumber"))
                Errchk = "5.2"
                .TransactionSeries = ViewState("TransactionSeries")
                Errchk = "5.3"
                .StoreCode = CInt(ViewState("StoreCode"))
                Errchk = "5.4"
                .TerminalNumber = CInt(ViewState("TerminalNumber"))
                Errchk = "5.5"
                Errchk = "6"
                ' An empty value gives False. Any other value goes through CBool, so "True" gives
                ' True and text that isn't Boolean throws.
                If ViewState("isTempGRN") <> "" Then
                    .isTempGRN = CBool(ViewState("isTempGRN"))
                Else
                    .isTempGRN = False
                End If
                .Mode = ViewState("Mode")
                .Type = ViewState("Type")
                .FilePath = ViewState("FilePath")
                .ImagePath = ViewState("ImagePath")
                Errchk = "7"
                rptViewer.Report = .CreatePrint
            End With
        Catch ex As Exception
            ' Any failure hides the viewer and both toolbars and writes the HTML-encoded message
            ' with the last marker, for example "... OErrChk : 5.1".
            rptViewer.Visible = False
            rptToolbar.Visible = False
            Reporttoolbar1.Visible = False
            Response.Write(Server.HtmlEncode(ex.Message & " OErrChk : " & Errchk))
        Finally
            ' Conn stays Nothing if GetConnection threw, so the connection is closed only when one
            ' was obtained.
            If Not Conn Is Nothing Then
                Conn.Close()
            End If
        End Try
    End Sub
End Class
