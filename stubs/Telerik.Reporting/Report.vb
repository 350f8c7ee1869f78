' Plain stand-in for the commercial Telerik Reporting library (namespace Telerik.Reporting): the
' report, its sections and items, data sources, groups and bindings that the designer code builds.
' Processing/PdfRenderer.vb turns them into a PDF.

Imports Telerik.Reporting.Drawing

Namespace Global.Telerik.Reporting

    Public MustInherit Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Items As New List(Of ReportItemBase)
        ''' <summary>Each binding sets a property of this item from an expression at render time.</summary>
        Public ReadOnly Property Bindings As New List(Of Binding)
    End Class

    Public Class ReportItem
        Inherits ReportItemBase
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Docking As DockingStyle
        Public ReadOnly Property ConditionalFormatting As New List(Of FormattingRule)
    End Class

    Public Class TextItemBase
        Inherits ReportItem
        ''' <summary>Printed as written, or, as "= Fields.Name", that property of the current record.</summary>
        Public Property Value As String
        Public Property CanGrow As Boolean = True
        Public Property TextWrap As Boolean = True
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class PictureBox
        Inherits ReportItem
        ''' <summary>The encoded image bytes, usually bound with Binding("Value", "=Fields.Logo").</summary>
        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Shapes.LineShape
    End Class

    ''' <summary>
    ''' A header row of ColumnGroups cells, then the Body rows once for each element of DataSource.
    ''' </summary>
    Public Class Table
        Inherits ReportItem
        Public Property DataSource As Object
        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property ColumnGroups As New List(Of TableGroup)
        Public ReadOnly Property RowGroups As New List(Of TableGroup)
    End Class

    Public Class TableBody
        Public ReadOnly Property Columns As New List(Of TableBodyColumn)
        Public ReadOnly Property Rows As New List(Of TableBodyRow)
        Friend ReadOnly Cells As New Dictionary(Of Tuple(Of Integer, Integer), ReportItem)

        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItem)
            Cells(Tuple.Create(rowIndex, columnIndex)) = item
        End Sub

        Friend Function CellAt(rowIndex As Integer, columnIndex As Integer) As ReportItem
            Dim item As ReportItem = Nothing
            Cells.TryGetValue(Tuple.Create(rowIndex, columnIndex), item)
            Return item
        End Function
    End Class

    Public Class TableBodyColumn
        Public ReadOnly Property Width As Unit

        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public ReadOnly Property Height As Unit

        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Class TableGroup
        Public Property Name As String
        ''' <summary>For a column group, the header cell drawn above that column.</summary>
        Public Property ReportItem As ReportItem
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public MustInherit Class SectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase
    End Class

    Public Class PageFooterSection
        Inherits SectionBase
    End Class

    Public Class DetailSection
        Inherits SectionBase
        Public Property KeepTogether As Boolean
        Public Property PageBreak As PageBreak
    End Class

    Public Class GroupHeaderSection
        Inherits SectionBase
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits SectionBase
        Public Property PrintOnEveryPage As Boolean
    End Class

    ''' <summary>
    ''' Records with the same Groupings values print together, under GroupHeader and over
    ''' GroupFooter; a group without Groupings, or with Grouping(Nothing), holds every record.
    ''' </summary>
    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class Grouping
        Public ReadOnly Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class Binding
        Public ReadOnly Property PropertyPath As String
        Public ReadOnly Property Expression As String

        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
    End Class

    Public Class Filter
        Public ReadOnly Property Expression As String
        Public ReadOnly Property [Operator] As FilterOperator
        Public ReadOnly Property Value As String

        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    Public Enum FilterOperator
        Equal
    End Enum

    Public Enum DockingStyle
        None
        Fill
        Right
    End Enum

    Public Enum PageBreak
        None
    End Enum

    ''' <summary>
    ''' Names the type of the records at design time; as a report's DataSource it gives no records.
    ''' </summary>
    Public Class ObjectDataSource
        Public Property Name As String
        Public Property DataSource As Object
    End Class

    Public Class PageSettings
        Public Property Margins As New MarginsU(Unit.Cm(1), Unit.Cm(1), Unit.Cm(1), Unit.Cm(1))
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    ''' <summary>
    ''' The report's DataSource gives the records: each element of an IEnumerable other than a
    ''' String, or the object itself as the one record.
    ''' </summary>
    Public Class Report
        Inherits ReportItemBase
        Implements System.ComponentModel.ISupportInitialize

        Public Property DataSource As Object
        Public Property Width As Unit
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class InstanceReportSource
        Public Property ReportDocument As Report
    End Class

End Namespace
