' A plain stand-in for the controls of DevExpress.XtraReports.UI (XtraReports 8.2): only the members
' that the report's designer code and Dorrenia use. The controls hold their settings; ReportViewer
' prints them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Inherits Component

        Private ReadOnly childControls As New XRControlCollection(Of XRControl)
        Private ReadOnly bindings As New XRBindingCollection
        Private ReadOnly priorities As New StylePriority
        Friend OwnerList As IList

        Public Property Name As String
        Public Property Size As Size
        Public Property Location As Point
        Public Property Padding As PaddingInfo
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property Borders As BorderSide
        Public Property TextAlignment As TextAlignment
        Public Property Text As String = ""
        Public Property Visible As Boolean = True

        ''' <summary>Raised by the viewer just before it prints the control.</summary>
        Public Event BeforePrint As PrintEventHandler

        Public ReadOnly Property Controls As XRControlCollection(Of XRControl)
            Get
                Return childControls
            End Get
        End Property

        Public ReadOnly Property DataBindings As XRBindingCollection
            Get
                Return bindings
            End Get
        End Property

        Public ReadOnly Property StylePriority As StylePriority
            Get
                Return priorities
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        ''' <summary>A disposed control leaves the collection that holds it.</summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso OwnerList IsNot Nothing Then
                OwnerList.Remove(Me)
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class XRControlCollection(Of T As XRControl)
        Inherits Collection(Of T)

        Public Sub AddRange(ByVal items() As T)
            For Each item As T In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            item.OwnerList = Me
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Items(index).OwnerList = Nothing
            MyBase.RemoveItem(index)
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>Binds a property to a column; the data member is "Table.Column".</summary>
    Public Class XRBinding
        Public ReadOnly PropertyName As String
        Public ReadOnly DataSource As Object
        Public ReadOnly DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)

        Public Overloads Function Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String) As XRBinding
            Dim binding As New XRBinding(propertyName, dataSource, dataMember)
            Add(binding)
            Return binding
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Private ReadOnly tableRows As New XRControlCollection(Of XRTableRow)

        Public ReadOnly Property Rows As XRControlCollection(Of XRTableRow)
            Get
                Return tableRows
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Private ReadOnly rowCells As New XRControlCollection(Of XRTableCell)

        Public ReadOnly Property Cells As XRControlCollection(Of XRTableCell)
            Get
                Return rowCells
            End Get
        End Property
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

End Namespace
