' A plain stand-in for the web viewer and toolbar of DevExpress.XtraReports.Web (XtraReports 8.2).
' The viewer prints a report as plain HTML: the bands in print order, each visible control's text,
' tables as HTML tables and the detail band once for each data row. No styling, paging or export.
Imports System.Data
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Private Shared ReadOnly PrintOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), _
            GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public Property Report As XtraReport

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            If Report.Watermark.Text <> "" Then writer.Write("<div>" & Encode(Report.Watermark.Text) & "</div>")
            For Each bandType As Type In PrintOrder
                For Each band As Band In Report.Bands
                    If band.GetType() IsNot bandType OrElse Not band.Visible Then Continue For
                    If TypeOf band Is DetailBand Then
                        For Each row As DataRow In DetailRows()
                            WriteControls(writer, band.Controls, row)
                        Next
                    Else
                        WriteControls(writer, band.Controls, Nothing)
                    End If
                Next
            Next
        End Sub

        ''' <summary>The rows of the report's DataMember table; one empty row when it has no data source.</summary>
        Private Function DetailRows() As IEnumerable
            Dim data As DataSet = TryCast(Report.DataSource, DataSet)
            If data Is Nothing Then Return New DataRow() {Nothing}
            Return data.Tables(Report.DataMember).Rows
        End Function

        ''' <summary>Controls print from top to bottom, and from left to right.</summary>
        Private Sub WriteControls(ByVal writer As HtmlTextWriter, ByVal controls As IEnumerable(Of XRControl), ByVal row As DataRow)
            For Each control As XRControl In controls.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X)
                WriteControl(writer, control, row)
            Next
        End Sub

        ''' <summary>Tables print as HTML tables of their rows and cells, other controls as blocks; pictures print nothing.</summary>
        Private Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            If Not control.Visible Then Return
            control.OnBeforePrint()
            If TypeOf control Is XRTable Then
                writer.Write("<table>")
                For Each tableRow As XRTableRow In CType(control, XRTable).Rows
                    WriteControl(writer, tableRow, row)
                Next
                writer.Write("</table>")
            ElseIf TypeOf control Is XRTableRow Then
                writer.Write("<tr>")
                For Each cell As XRTableCell In CType(control, XRTableRow).Cells
                    WriteControl(writer, cell, row)
                Next
                writer.Write("</tr>")
            ElseIf TypeOf control Is XRTableCell Then
                writer.Write("<td>")
                WriteContent(writer, control, row)
                writer.Write("</td>")
            ElseIf Not TypeOf control Is XRPictureBox Then
                writer.Write("<div>")
                WriteContent(writer, control, row)
                writer.Write("</div>")
            End If
        End Sub

        ''' <summary>A control that holds others prints them in place of its own text.</summary>
        Private Sub WriteContent(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            If control.Controls.Count > 0 Then
                WriteControls(writer, control.Controls, row)
            Else
                writer.Write(Encode(BoundText(control, row)))
            End If
        End Sub

        Private Shared Function BoundText(ByVal control As XRControl, ByVal row As DataRow) As String
            For Each binding As XRBinding In control.DataBindings
                If binding.PropertyName = "Text" AndAlso row IsNot Nothing Then
                    Return Convert.ToString(row(binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)))
                End If
            Next
            Return control.Text
        End Function

        Private Shared Function Encode(ByVal text As String) As String
            Return HttpUtility.HtmlEncode(text).Replace(vbCrLf, "<br/>").Replace(vbLf, "<br/>")
        End Function
    End Class

End Namespace
