' Stand-in for the section-report engine (GrapeCity ActiveReports is served by no registry here):
' the report class that the project's reports inherit, with its page settings, fields, events
' and Run. A plain engine, not a copy of the product; ReportEngine.vb lays the pages out.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
        ThickSolid
        [Double]
    End Enum

    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
    End Class

    ''' <summary>Inner space of a control, in points.</summary>
    Public Structure PaddingEx
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    ''' <summary>Page margins in inches.</summary>
    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>PaperWidth/PaperHeight: paper size in inches, as portrait, for kinds other than A5 and B5; Landscape turns it.</summary>
    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins()
        Public Property Orientation As Document.Section.PageOrientation
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property PaperName As String
        Public Property PaperWidth As Single = 8.5
        Public Property PaperHeight As Single = 11
        Public Property DefaultPaperSize As Boolean = True
    End Class

    Public Class Field
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Inherits List(Of Field)

        Public Overloads Sub Add(name As String)
            Add(New Field With {.Name = name})
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Field
            Get
                Return Me.FirstOrDefault(Function(f) f.Name = name)
            End Get
        End Property
    End Class

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Sections As New List(Of Section)()
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property Fields As New FieldCollection()
        Public ReadOnly Property StyleSheet As New DDCssLib.StyleSheet()
        ''' <summary>The pages of the last Run, and the printer they print on.</summary>
        Public ReadOnly Property Document As New Global.GrapeCity.ActiveReports.Document.SectionDocument()
        ''' <summary>Any IEnumerable of row objects; each control's DataField names a property.</summary>
        Public Property DataSource As Object
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler

        ''' <summary>
        ''' Fires ReportStart and DataInitialize, lays the rows out on pages, then prints each
        ''' section (binding, Format, BeforePrint) page by page into Document.Pages.
        ''' </summary>
        Public Sub Run()
            Document.Pages.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            Dim rows As New List(Of Object)()
            If DataSource IsNot Nothing Then rows.AddRange(CType(DataSource, IEnumerable).Cast(Of Object)())
            Document.Pages.AddRange(New ReportEngine(Me, rows).Render())
        End Sub

        Public Sub Run(syncDocument As Boolean)
            Run()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Module PrintExtension
        ''' <summary>
        ''' Prints the document on its Printer, after a print dialog when showPrintDialog is set;
        ''' False when the dialog is cancelled.
        ''' </summary>
        <Runtime.CompilerServices.Extension()>
        Public Function Print(document As Document.SectionDocument, showPrintDialog As Boolean,
                              showProgressDialog As Boolean, usePrintingThread As Boolean) As Boolean
            If showPrintDialog Then
                Using dialog As New Windows.Forms.PrintDialog()
                    dialog.Document = document.Printer
                    dialog.AllowSomePages = document.Pages.Count > 1
                    If dialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
                End Using
            End If
            If Not showProgressDialog Then document.Printer.PrintController = New StandardPrintController()
            document.Printer.Print()
            Return True
        End Function
    End Module

End Namespace
