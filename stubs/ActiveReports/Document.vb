' Stand-in for the section-report engine's document: the pages a report ran into, each a list of
' what its visible controls showed, one routine that draws a page on any Graphics (viewer,
' printer, PDF), and the printer that prints the pages.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Public ReadOnly Property Pages As New Section.PagesCollection()
        Public ReadOnly Property Printer As Printer

        Public Sub New()
            Printer = New Printer(Me)
        End Sub
    End Class

    ''' <summary>Prints the document's pages (the range the print settings choose) one per sheet.</summary>
    Public Class Printer
        Inherits PrintDocument

        Private ReadOnly document As SectionDocument
        Private nextPage As Integer
        Private lastPage As Integer

        Friend Sub New(document As SectionDocument)
            Me.document = document
        End Sub

        Public Property PrinterName As String
            Get
                Return PrinterSettings.PrinterName
            End Get
            Set(value As String)
                PrinterSettings.PrinterName = value
            End Set
        End Property

        ''' <summary>
        ''' Prints the pages (the range the print settings choose) as one print job for each run of
        ''' pages of one size, on sheets of that size: under Mono a print job has a single sheet size.
        ''' </summary>
        Public Shadows Sub Print()
            nextPage = 0
            lastPage = document.Pages.Count - 1
            If PrinterSettings.PrintRange = PrintRange.SomePages Then
                nextPage = Math.Max(PrinterSettings.FromPage - 1, 0)
                lastPage = Math.Min(PrinterSettings.ToPage - 1, lastPage)
            End If
            While nextPage <= lastPage
                MyBase.Print()
            End While
        End Sub

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            ' The sheet takes the size of the job's first page, set here before the job starts. (Under
            ' Mono, DefaultPageSettings.Landscape would have CUPS turn the drawing too, and cut it.)
            Dim first = document.Pages(nextPage)
            DefaultPageSettings.PaperSize = New PaperSize("Custom", CInt(first.Width * 100), CInt(first.Height * 100))
        End Sub

        ''' <summary>The page is drawn on a bitmap, which the printer's Graphics places on the sheet.</summary>
        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim page = document.Pages(nextPage)
            Using bitmap = page.ToBitmap(200)
                e.Graphics.PageUnit = GraphicsUnit.Inch
                e.Graphics.DrawImage(bitmap, New RectangleF(0, 0, page.Width, page.Height))
            End Using
            nextPage += 1
            ' A page of another size starts the next job.
            e.HasMorePages = nextPage <= lastPage AndAlso document.Pages(nextPage).Width = page.Width AndAlso document.Pages(nextPage).Height = page.Height
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

    Public Class PagesCollection
        Inherits List(Of Page)
    End Class

    ''' <summary>What one visible control showed on a page; places in inches from the page's corner.</summary>
    Friend Class PageItem
        Public Control As ARControl
        Public X As Single
        Public Y As Single
        Public Text As String
        Public Style As String
        Public Border As Border
        Public Padding As PaddingEx
        Public Image As Image
        Public Checked As Boolean
    End Class

    Public Class Page
        ''' <summary>Size in inches.</summary>
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Friend ReadOnly Items As New List(Of PageItem)()

        Friend Sub New(width As Single, height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>The texts that the visible controls of this name show on the page, in print order.</summary>
        Public Function TextOf(controlName As String) As List(Of String)
            Return Items.Where(Function(i) i.Control.Name = controlName).Select(Function(i) If(i.Text, String.Empty)).ToList()
        End Function

        ''' <summary>Whether the visible check boxes of this name show checked on the page.</summary>
        Public Function CheckedOf(controlName As String) As List(Of Boolean)
            Return Items.Where(Function(i) i.Control.Name = controlName).Select(Function(i) i.Checked).ToList()
        End Function

        ''' <summary>The page drawn on a white bitmap of dpi pixels per inch.</summary>
        Public Function ToBitmap(dpi As Integer) As Bitmap
            Dim bitmap As New Bitmap(CInt(Width * dpi), CInt(Height * dpi))
            bitmap.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bitmap)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                Draw(g, dpi)
            End Using
            Return bitmap
        End Function

        ''' <summary>Draws the page on g, whose units are pixels at dpi pixels per inch.</summary>
        Public Sub Draw(g As Graphics, dpi As Single)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each item In Items
                Dim c = item.Control
                Dim bounds As New RectangleF(item.X * dpi, item.Y * dpi, c.Width * dpi, c.Height * dpi)
                If TypeOf c Is Line Then
                    Dim l = DirectCast(c, Line)
                    Using pen As New Pen(Color.Black, l.LineWeight * dpi / 96)
                        g.DrawLine(pen, (item.X - l.Left + l.X1) * dpi, (item.Y - l.Top + l.Y1) * dpi,
                                   (item.X - l.Left + l.X2) * dpi, (item.Y - l.Top + l.Y2) * dpi)
                    End Using
                    Continue For
                End If
                Dim style = ParseStyle(item.Style)
                Dim back = StyleColor(style, "background-color", Color.Transparent)
                If back.A > 0 Then
                    Using brush As New SolidBrush(back)
                        g.FillRectangle(brush, bounds)
                    End Using
                End If
                If item.Image IsNot Nothing Then DrawImage(g, item.Image, bounds, DirectCast(c, Picture))
                Dim textBounds = RectangleF.FromLTRB(bounds.Left + item.Padding.Left * dpi / 72, bounds.Top + item.Padding.Top * dpi / 72,
                                                     bounds.Right - item.Padding.Right * dpi / 72, bounds.Bottom - item.Padding.Bottom * dpi / 72)
                If TypeOf c Is CheckBox Then
                    Dim box = Math.Min(bounds.Height, 0.13F * dpi)
                    Dim square As New RectangleF(bounds.Left, bounds.Top + (bounds.Height - box) / 2, box, box)
                    Using pen As New Pen(Color.Black, dpi / 96)
                        g.DrawRectangle(pen, square.X, square.Y, square.Width, square.Height)
                        If item.Checked Then
                            g.DrawLines(pen, {New PointF(square.Left + box * 0.2F, square.Top + box * 0.5F),
                                              New PointF(square.Left + box * 0.45F, square.Bottom - box * 0.2F),
                                              New PointF(square.Right - box * 0.15F, square.Top + box * 0.15F)})
                        End If
                    End Using
                    textBounds = RectangleF.FromLTRB(square.Right + dpi / 24, textBounds.Top, textBounds.Right, textBounds.Bottom)
                End If
                If Not String.IsNullOrEmpty(item.Text) Then DrawText(g, item.Text, textBounds, style, dpi)
                DrawBorder(g, item.Border, bounds, dpi)
            Next
        End Sub

        Private Shared Sub DrawImage(g As Graphics, image As Image, bounds As RectangleF, picture As Picture)
            Dim target = bounds
            If picture.SizeMode = SizeModes.Zoom Then
                Dim ratio = Math.Min(bounds.Width / image.Width, bounds.Height / image.Height)
                target.Size = New SizeF(image.Width * ratio, image.Height * ratio)
                If picture.PictureAlignment = PictureAlignment.Center Then
                    target.Location = New PointF(bounds.Left + (bounds.Width - target.Width) / 2, bounds.Top + (bounds.Height - target.Height) / 2)
                End If
            End If
            g.DrawImage(image, target)
        End Sub

        Private Shared Sub DrawText(g As Graphics, text As String, bounds As RectangleF, style As Dictionary(Of String, String), dpi As Single)
            Dim size As Single = 10
            If style.ContainsKey("font-size") Then Single.TryParse(style("font-size").Replace("pt", ""), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size)
            Dim fontStyle = If(style.ContainsKey("font-weight") AndAlso style("font-weight") = "bold", Drawing.FontStyle.Bold, Drawing.FontStyle.Regular)
            Dim format As New StringFormat()
            Select Case If(style.ContainsKey("text-align"), style("text-align"), "left")
                Case "center" : format.Alignment = StringAlignment.Center
                Case "right" : format.Alignment = StringAlignment.Far
            End Select
            Select Case If(style.ContainsKey("vertical-align"), style("vertical-align"), "top")
                Case "middle" : format.LineAlignment = StringAlignment.Center
                Case "bottom" : format.LineAlignment = StringAlignment.Far
            End Select
            If style.ContainsKey("white-space") AndAlso style("white-space") = "nowrap" Then format.FormatFlags = StringFormatFlags.NoWrap
            Using font As New Font(FontFamilyFor(style), size * dpi / 72, fontStyle, GraphicsUnit.Pixel),
                  brush As New SolidBrush(StyleColor(style, "color", Color.Black))
                g.DrawString(text, font, brush, bounds, format)
            End Using
        End Sub

        Private Shared Sub DrawBorder(g As Graphics, border As Border, r As RectangleF, dpi As Single)
            Dim sides = {(border.TopStyle, r.Left, r.Top, r.Right, r.Top, 0F, 1F),
                         (border.BottomStyle, r.Left, r.Bottom, r.Right, r.Bottom, 0F, -1F),
                         (border.LeftStyle, r.Left, r.Top, r.Left, r.Bottom, 1F, 0F),
                         (border.RightStyle, r.Right, r.Top, r.Right, r.Bottom, -1F, 0F)}
            For Each side In sides
                If side.Item1 = BorderLineStyle.None Then Continue For
                Using pen As New Pen(Color.Black, If(side.Item1 = BorderLineStyle.ThickSolid, 2.5F, 1) * dpi / 96)
                    g.DrawLine(pen, side.Item2, side.Item3, side.Item4, side.Item5)
                    If side.Item1 = BorderLineStyle.Double Then
                        Dim gap = 2 * dpi / 96
                        g.DrawLine(pen, side.Item2 + side.Item6 * gap, side.Item3 + side.Item7 * gap, side.Item4 + side.Item6 * gap, side.Item5 + side.Item7 * gap)
                    End If
                End Using
            Next
        End Sub

        ''' <summary>"a: b; c: d" as a dictionary; later entries win.</summary>
        Private Shared Function ParseStyle(style As String) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)()
            For Each entry In If(style, String.Empty).Split(";"c)
                Dim colon = entry.IndexOf(":"c)
                If colon > 0 Then result(entry.Substring(0, colon).Trim().ToLowerInvariant()) = entry.Substring(colon + 1).Trim().Trim(""""c)
            Next
            Return result
        End Function

        Private Shared Function StyleColor(style As Dictionary(Of String, String), key As String, fallback As Color) As Color
            If Not style.ContainsKey(key) Then Return fallback
            Dim named = Color.FromName(style(key).Replace("Grey", "Gray").Replace("grey", "gray"))
            Return If(named.IsKnownColor, named, fallback)
        End Function

        Private Shared ReadOnly InstalledFamilies As FontFamily() = New Drawing.Text.InstalledFontCollection().Families

        ''' <summary>The style's font family where it is installed, else a Japanese gothic font.</summary>
        Private Shared Function FontFamilyFor(style As Dictionary(Of String, String)) As FontFamily
            For Each name In {If(style.ContainsKey("font-family"), style("font-family"), ""), "IPAGothic", "IPAPGothic"}
                Dim family = InstalledFamilies.FirstOrDefault(Function(f) f.Name = name)
                If family IsNot Nothing Then Return family
            Next
            Return FontFamily.GenericSansSerif
        End Function
    End Class

End Namespace
