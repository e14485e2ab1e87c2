' Stand-in for the section-report engine's PDF export: each page is drawn on a bitmap by the same
' routine as the viewer and the printer, and PDFsharp places it on a PDF page of the same size.
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    Public Class PdfExport
        Private Const Dpi As Integer = 200

        ''' <summary>Writes one PDF page per document page, in order.</summary>
        Public Sub Export(document As Global.GrapeCity.ActiveReports.Document.SectionDocument, filePath As String)
            Using pdf As New PdfDocument()
                For Each page In document.Pages
                    Using bitmap = page.ToBitmap(Dpi)
                        Using png As New System.IO.MemoryStream()
                            bitmap.Save(png, System.Drawing.Imaging.ImageFormat.Png)
                            png.Position = 0
                            Dim pdfPage = pdf.AddPage()
                            pdfPage.Width = XUnit.FromInch(page.Width)
                            pdfPage.Height = XUnit.FromInch(page.Height)
                            Using image = XImage.FromStream(png), gfx = XGraphics.FromPdfPage(pdfPage)
                                gfx.DrawImage(image, 0, 0, pdfPage.Width.Point, pdfPage.Height.Point)
                            End Using
                        End Using
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub
    End Class

End Namespace
