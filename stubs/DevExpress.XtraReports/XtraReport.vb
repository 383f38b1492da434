' A plain stand-in for the report and its bands in DevExpress.XtraReports.UI (XtraReports 8.2): only
' the members that the report's designer code and Dorrenia use.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly reportBands As New XRControlCollection(Of Band)
        Private ReadOnly reportWatermark As New Watermark

        Public Property Margins As Margins
        Public Property Version As String
        ''' <summary>The detail band prints once for each row of this source's DataMember table.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String

        Public ReadOnly Property Bands As XRControlCollection(Of Band)
            Get
                Return reportBands
            End Get
        End Property

        Public ReadOnly Property Watermark As Watermark
            Get
                Return reportWatermark
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Watermark
        Public Property Text As String = ""
        Public Property TextDirection As DirectionMode
        Public Property ShowBehind As Boolean
        Public Property TextTransparency As Integer
        Public Property ForeColor As Color
    End Class

    Public MustInherit Class Band
        Inherits XRControl
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Enum SummaryFunc
        Sum
    End Enum

    Public Enum SummaryRunning
        None
        Group
    End Enum

    Public Class XRSummary
        Public Property Func As SummaryFunc
        Public Property Running As SummaryRunning
        Public Property FormatString As String
    End Class

End Namespace
