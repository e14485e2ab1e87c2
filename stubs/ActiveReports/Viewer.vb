' Stand-in for the section-report engine's WinForms viewer: a tool strip on top and the
' document's pages one under another in a scrolling panel. Sidebar and ReportViewer only hold
' the settings the forms give them.
Imports System.Windows.Forms

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class Viewer
        Inherits UserControl

        Private Const Dpi As Integer = 96
        Private ReadOnly pagePanel As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
            .WrapContents = False, .BackColor = Color.DimGray}
        Private documentValue As Document.SectionDocument

        Public ReadOnly Property Toolbar As New ViewerToolbar()
        Public ReadOnly Property Sidebar As New ViewerSidebar()
        Public ReadOnly Property ReportViewer As New ReportViewerSettings()
        ''' <summary>
        ''' CurrentPage, PreviewPages and ReportViewer.Zoom are only stored, and nothing reads them,
        ''' so setting them neither moves to a page nor zooms, unlike the product's viewer.
        ''' </summary>
        Public Property CurrentPage As Integer
        Public Property PreviewPages As Integer

        Public Sub New()
            Controls.Add(pagePanel)
            Controls.Add(Sidebar)
            Controls.Add(Toolbar.ToolStrip)
        End Sub

        ''' <summary>Setting it shows every page of the document.</summary>
        Public Property Document As Document.SectionDocument
            Get
                Return documentValue
            End Get
            Set(value As Document.SectionDocument)
                documentValue = value
                pagePanel.Controls.Clear()
                If value Is Nothing Then Return
                For Each page In value.Pages
                    ' Every page is drawn once, at a fixed 96 dpi, when the document is set.
                    Dim bitmap = page.ToBitmap(Dpi)
                    pagePanel.Controls.Add(New PictureBox With {.Image = bitmap, .Size = bitmap.Size, .Margin = New Padding(10)})
                Next
            End Set
        End Property
    End Class

    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New ToolStrip With {.Dock = DockStyle.Top}
    End Class

    Public Class ViewerSidebar
        Inherits Panel

        Public ReadOnly Property ParametersPanel As New Panel()
        Public ReadOnly Property SearchPanel As New Panel()
        Public ReadOnly Property ThumbnailsPanel As New Panel()
        Public ReadOnly Property TocPanel As New Panel()

        Public Sub New()
            Visible = False
            Dock = DockStyle.Left
        End Sub
    End Class

    Public Class ReportViewerSettings
        Public Property Zoom As Single
    End Class

End Namespace
