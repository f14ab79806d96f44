' Stand-in for Telerik Reporting, which no registry here serves: it holds what a report sets and
' renders nothing. These are the Telerik.Reporting types that the report designers build.
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    ''' <summary>
    ''' Item and section classes that only record what report code assigns: each ReportItemBase owns
    ''' a Style and a child Items list, ReportItem reads and moves its box through Left, Width and
    ''' Right over Location and Size, and Report holds the sections, groups, page settings and style
    ''' sheet.
    ''' </summary>
    Public MustInherit Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Items As New List(Of ReportItemBase)
    End Class

    Public Enum AnchoringStyles
        None
        Left
        Right
    End Enum

    ''' <summary>An item placed in a section: Left, Width and Right read and move its box.</summary>
    Public MustInherit Class ReportItem
        Inherits ReportItemBase
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Anchoring As AnchoringStyles

        Public Property Left As Unit
            Get
                Return Location.X
            End Get
            Set(value As Unit)
                Location = New PointU(value, Location.Y)
            End Set
        End Property

        Public Property Width As Unit
            Get
                Return Size.Width
            End Get
            Set(value As Unit)
                Size = New SizeU(value, Size.Height)
            End Set
        End Property

        Public ReadOnly Property Right As Unit
            Get
                Return Left + Width
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return Style.Visible
            End Get
            Set(value As Boolean)
                Style.Visible = value
            End Set
        End Property
    End Class

    Public MustInherit Class TextItemBase
        Inherits ReportItem
        Public Property Value As String
        Public Property Format As String
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    Public MustInherit Class ReportSectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
    End Class

    Public Class PageHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class PageFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class DetailSection
        Inherits ReportSectionBase
        Public Property KeepTogether As Boolean
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSectionBase
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class Grouping
        Public ReadOnly Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class ObjectDataSource
        Public Property Name As String
    End Class

    Public Class PageSettings
        Public Property Margins As MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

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

End Namespace
