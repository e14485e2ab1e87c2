Imports System.Windows.Forms
Imports SolvaRo

''' <summary>
''' RptPrint.Print as the order-entry program calls it: a named installed printer (the CUPS-PDF
''' printer "PDF" that .ci/run installs) prints straight away; any other name asks with the print
''' dialog, which the test answers with Cancel.
''' </summary>
Public Class PrintTests

    Private Shared ReadOnly Output As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' Runs Print(printerName) on a delivery slip (A5) with an order slip (B5) and tells whether a
    ''' dialog asked; dialogs are cancelled.
    ''' </summary>
    Private Shared Function PrintAsked(printerName As String) As Boolean
        Dim line = SlipReportTests.Ordered(1, 300, 123)
        Dim delivery As New ReportDeliverySlip(), ordered As New ReportOrderSlip()
        delivery.DataSource = New DeliverySlip(Order(1001, line), CommDB).Data
        ordered.DataSource = New OrderSlip(Order(1001, line), CommDB).Data
        Dim asked As Boolean
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().ToList()
                        dialog.DialogResult = DialogResult.Cancel
                        asked = True
                    Next
                End Sub
            closer.Start()
            Call New RptPrint(New GrapeCity.ActiveReports.SectionReport() {delivery, ordered}).Print(printerName)
        End Using
        Return asked
    End Function

    Friend Shared Function PrintedFiles() As Integer
        Return If(IO.Directory.Exists(Output), IO.Directory.GetFiles(Output, "*.pdf").Length, 0)
    End Function

    ''' <summary>Waits up to 30 seconds for CUPS-PDF to have written that many files.</summary>
    Friend Shared Function WaitForPrintedFiles(count As Integer) As Boolean
        For waited As Integer = 0 To 30000 Step 500
            If PrintedFiles() >= count Then Return PrintedFiles() = count
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function

    <Fact>
    Public Sub InstalledPrinterPrintsWithoutADialog()
        Assert.Contains("PDF", Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)())
        Dim before = PrintedFiles()

        Assert.False(PrintAsked("PDF"))
        Assert.True(WaitForPrintedFiles(before + 2))
        ' Each slip comes on a landscape sheet of its own size, one print job each: the delivery slip
        ' on A5, the order slip on the wider B5.
        Dim sizes = New IO.DirectoryInfo(Output).GetFiles("*.pdf").OrderByDescending(Function(f) f.LastWriteTimeUtc).Take(2).Select(AddressOf SheetSize).ToList()
        Assert.Contains((595, 419), sizes)
        Assert.Contains(sizes, Function(size) size.Width > 595 AndAlso size.Width > size.Height)
    End Sub

    ''' <summary>The first sheet's size in points, rounded; CUPS-PDF may still be writing the file.</summary>
    Private Shared Function SheetSize(file As IO.FileInfo) As (Width As Integer, Height As Integer)
        For waited As Integer = 0 To 30000 Step 500
            Try
                Using pdf = PdfSharp.Pdf.IO.PdfReader.Open(file.FullName, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                    Return (CInt(pdf.Pages(0).Width.Point), CInt(pdf.Pages(0).Height.Point))
                End Using
            Catch ex As Exception
                Threading.Thread.Sleep(500)
            End Try
        Next
        Return (0, 0)
    End Function

    <Theory>
    <InlineData("NON")>
    <InlineData("")>
    <InlineData("no such printer")>
    Public Sub OtherPrinterNamesAskWithThePrintDialog(printerName As String)
        Assert.True(PrintAsked(printerName))
    End Sub

End Class
