' Stand-in for the section-report engine's report model (GrapeCity ActiveReports is served by no
' registry here): the sections and controls that the report designers build, with the
' properties that they set. A plain engine, not a copy of the product.
Imports System.ComponentModel

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum SummaryType
        None
        PageTotal
        SubTotal
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        Group
    End Enum

    Public Enum SummaryFunc
        Sum
        Count
    End Enum

    Public Enum RepeatStyle
        None
        OnPageIncludeNoDetail
    End Enum

    Public Enum GroupKeepTogether
        None
        FirstDetail
        All
    End Enum

    Public Enum NewPage
        None
        Before
    End Enum

    Public Enum SizeModes
        Clip
        Zoom
    End Enum

    Public Enum PictureAlignment
        TopLeft
        Center
    End Enum

    ''' <summary>A control placed on a section; positions and sizes are in inches.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        ''' <summary>A row property or report field, or an expression starting with "=".</summary>
        Public Property DataField As String
        ''' <summary>The bound value of the row being printed.</summary>
        Public Property Value As Object
        Public Property Text As String
        ''' <summary>CSS-like style: font-size, font-weight, text-align, vertical-align …</summary>
        Public Property Style As String
        ''' <summary>The style sheet rule whose style the control starts from.</summary>
        Public Property ClassName As String = "Normal"
        Public Property HyperLink As String
        Public ReadOnly Property Border As New Border()
        Public Property Padding As PaddingEx
        Public Property CanGrow As Boolean = True
        Public Property MultiLine As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
    End Class

    Public Class TextBox
        Inherits ARControl
        ''' <summary>.NET format string for the bound value.</summary>
        Public Property OutputFormat As String
        Public Property SummaryType As SummaryType
        Public Property SummaryFunc As SummaryFunc
        Public Property SummaryRunning As SummaryRunning
        ''' <summary>Name of the group header whose rows or pages the summary counts.</summary>
        Public Property SummaryGroup As String
    End Class

    ''' <summary>Prints page numbers: FormatString with {PageNumber} and {PageCount}.</summary>
    Public Class ReportInfo
        Inherits ARControl
        Public Property FormatString As String
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryGroup As String
    End Class

    Public Class CheckBox
        Inherits ARControl
        Public Property Checked As Boolean
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As Image
        Public Property ImageData As IO.Stream
        Public Property SizeMode As SizeModes
        Public Property PictureAlignment As PictureAlignment
    End Class

    ''' <summary>A line from (X1, Y1) to (X2, Y2), in inches within its section.</summary>
    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
    End Class

    Public Class ControlCollection
        Inherits List(Of ARControl)
    End Class

    ''' <summary>A band of the report; Format, then BeforePrint, fire each time it prints.</summary>
    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public Property CanGrow As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property Controls As New ControlCollection()

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    ''' <summary>Starts a group wherever its DataField's value changes (or an outer group's does).</summary>
    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String
        Public Property GroupKeepTogether As GroupKeepTogether
        Public Property NewPage As NewPage
        Public Property RepeatStyle As RepeatStyle
        ''' <summary>The sections after it print over it instead of below it.</summary>
        Public Property UnderlayNext As Boolean
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

End Namespace
