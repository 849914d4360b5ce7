' Stand-in for DevExpress XtraReports 8.2 (served by no registry): the report's controls and bands, with only
' the members that this project uses. They hold what the designer and the print code set; ReportViewer shows them.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Class StylePriority
        Public UseBorders, UseBorderColor, UseFont, UseTextAlignment As Boolean
    End Class

    Public Class XRBinding
        Public PropertyName, DataMember As String
        Public DataSource As Object
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember})
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ''' <summary>The controls shown inside this one.</summary>
        Public Overridable ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Public Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits Band
        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As Printing.Margins
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String
    End Class
End Namespace
