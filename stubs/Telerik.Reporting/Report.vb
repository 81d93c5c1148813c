' Stand-in for the commercial report library (namespace Telerik.Reporting), which no registry here serves.
' Written from the calls in the project's report files: only the types and members they use.

Public Class Report
    Implements System.ComponentModel.ISupportInitialize

    Public ReadOnly Property Report As Report
        Get
            Return Me
        End Get
    End Property

    Public Property DataSource As Object
    Public ReadOnly Property Filters As New List(Of Data.Filter)
    Public ReadOnly Property Groups As New List(Of Group)
    ''' <summary>
    ''' This is a plain list here; the library's item collection also sets each added item's Parent,
    ''' which this stub does not.
    ''' </summary>
    Public ReadOnly Property Items As New List(Of ReportItemBase)
    Public ReadOnly Property PageSettings As New PageSettings
    Public ReadOnly Property Style As New Drawing.Style
    Public ReadOnly Property StyleSheet As New List(Of Drawing.StyleRule)
    Public Property Width As Drawing.Unit

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class PageSettings
    Public Property Landscape As Boolean
    Public ReadOnly Property Margins As New MarginsU
    Public Property PaperKind As System.Drawing.Printing.PaperKind
End Class

Public Class MarginsU
    Public Property Top As Drawing.Unit
    Public Property Bottom As Drawing.Unit
    Public Property Left As Drawing.Unit
    Public Property Right As Drawing.Unit
End Class

Public Class ReportItemBase
    Public Property Name As String
End Class

Public Class SectionBase
    Inherits ReportItemBase
    Public Property Height As Drawing.Unit
    Public ReadOnly Property Items As New List(Of ReportItemBase)
End Class

Public Class ReportHeaderSection
    Inherits SectionBase
End Class

Public Class PageHeaderSection
    Inherits SectionBase
    Public Property PrintOnFirstPage As Boolean
End Class

Public Class PageFooterSection
    Inherits SectionBase
End Class

Public Class GroupHeaderSection
    Inherits SectionBase
End Class

Public Class GroupFooterSection
    Inherits SectionBase
End Class

Public Class DetailSection
    Inherits SectionBase
End Class

Public Class Group
    Public Property GroupHeader As GroupHeaderSection
    Public Property GroupFooter As GroupFooterSection
    Public ReadOnly Property Grouping As New List(Of Data.Grouping)
    Public ReadOnly Property Filters As New List(Of Data.Filter)
End Class

Public Class TextBox
    Inherits ReportItemBase
    Public Property Location As Drawing.PointU
    Public Property Size As Drawing.SizeU
    Public Property StyleName As String
    Public ReadOnly Property Style As New Drawing.Style
    Public Property Value As String
    Public Property Format As String
End Class
