Imports System.Windows.Forms
Imports SolvaRo

''' <summary>
''' RptPrint.Print as the order-entry program calls it: a named installed printer (the CUPS-PDF
''' printer "PDF" that .ci/run installs) prints straight away; any other name asks with the print
''' dialog, which the test answers with Cancel.
''' </summary>
Public Class PrintTests

    Private Shared ReadOnly Output As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>Runs Print(printerName) and tells whether a dialog asked; dialogs are cancelled.</summary>
    Private Shared Function PrintAsked(printerName As String) As Boolean
        Dim report As New ReportDeliverySlip()
        report.DataSource = New DeliverySlip(Order(1001, Goods(1, 1, "品", 1)), CommDB).Data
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
            Call New RptPrint(report).Print(printerName)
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
        Assert.True(WaitForPrintedFiles(before + 1))
        ' The landscape slip comes on a landscape sheet; CUPS-PDF may still be writing the file.
        Dim newest = New IO.DirectoryInfo(Output).GetFiles("*.pdf").OrderBy(Function(f) f.LastWriteTimeUtc).Last().FullName
        Dim width, height As Double
        For waited As Integer = 0 To 30000 Step 500
            Try
                Using pdf = PdfSharp.Pdf.IO.PdfReader.Open(newest, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                    width = pdf.Pages(0).Width.Point
                    height = pdf.Pages(0).Height.Point
                End Using
                Exit For
            Catch ex As Exception
                Threading.Thread.Sleep(500)
            End Try
        Next
        Assert.True(width > height)
    End Sub

    <Theory>
    <InlineData("NON")>
    <InlineData("")>
    <InlineData("no such printer")>
    Public Sub OtherPrinterNamesAskWithThePrintDialog(printerName As String)
        Assert.True(PrintAsked(printerName))
    End Sub

End Class
