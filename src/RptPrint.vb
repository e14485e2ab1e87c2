' Runs one or more section reports, merges their pages into the first report's document, and then
' prints it, exports it to PDF, or shows the reports in a preview dialog. Every constructor ends
' in the two-argument form, which stores the report sequence and the preview form. Preview hands
' the sequence to that form unrun. Print and PrintToPdf run the reports themselves and need at
' least one report: with an empty sequence the merged report stays Nothing and reading its
' Document fails.
Imports GrapeCity.ActiveReports

''' <summary>
''' レポート印刷処理
''' </summary>
''' <remarks></remarks>
Public Class RptPrint

    ''' <summary>
    ''' Enumerated again on every Print or PrintToPdf call, so output order follows the sequence's
    ''' enumeration order.
    ''' </summary>
    Private reports As IEnumerable(Of SectionReport)

    ''' <summary>
    ''' Preview form. It may be Nothing when a caller passes Nothing to the two-argument
    ''' constructor.
    ''' </summary>
    Private frmRptPrint As mFrmRptPrint

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="report">印刷レポート</param>
    Public Sub New(report As SectionReport)
        ' Wraps the single report in a one-element array so that every constructor stores an
        ' IEnumerable.
        Me.New(New SectionReport() {report})
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="report">印刷レポート</param>
    Public Sub New(report As SectionReport, frmRptPrint As mFrmRptPrint)
        Me.New(New SectionReport() {report}, frmRptPrint)
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="reports">印刷レポート</param>
    Public Sub New(reports As IEnumerable(Of SectionReport))
        ' Creates a preview form up front when the caller supplies none.
        Me.New(reports, New mFrmRptPrint())
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="reports">印刷レポート</param>
    Public Sub New(reports As IEnumerable(Of SectionReport), frmRptPrint As mFrmRptPrint)
        Me.reports = reports
        Me.frmRptPrint = frmRptPrint
    End Sub

    ''' <summary>
    ''' 印刷プレビュー処理
    ''' </summary>
    ''' <param name="resolution">画面解像度</param>
    Public Sub Preview(resolution As Integer)

        ' Covers a Nothing form passed in through the two-argument constructor by creating one
        ' only when Preview is first needed.
        If Me.frmRptPrint Is Nothing Then
            Me.frmRptPrint = New mFrmRptPrint
        End If

        ' Reports and resolution must be set before ShowDialog, which blocks until the preview is
        ' closed.
        Me.frmRptPrint.Reports = reports
        Me.frmRptPrint.Resolution = resolution
        Me.frmRptPrint.ShowDialog()

    End Sub

    ''' <summary>
    ''' レポートを印刷する
    ''' </summary>
    ''' <param name="printerNm">プリンター名</param>
    Public Sub Print(printerNm As String)
        ' Becomes the first report in the sequence and holds the combined pages of all of them.
        Dim report As SectionReport = Nothing

        ' The first report is run and kept as the container. Each later report is run on its own
        ' and its pages are appended, so three reports of 2, 1 and 3 pages give one 6-page
        ' document in that order.
        For Each srpt As SectionReport In Me.reports
            If report Is Nothing Then
                report = srpt
                report.Run()
            Else
                srpt.Run()
                report.Document.Pages.AddRange(srpt.Document.Pages)
            End If
        Next

        ' Stays True unless a non-blank name other than "NON" matches an installed printer. A name
        ' that is not installed leaves the report's printer unchanged and keeps ifShow True.
        Dim ifShow As Boolean = True
        If Not String.IsNullOrWhiteSpace(printerNm) Then
            ' "NON" is handled like a blank name: no printer is assigned and ifShow stays True.
            If printerNm <> "NON" Then
                For Each nm As String In Printing.PrinterSettings.InstalledPrinters
                    If nm = printerNm Then
                        report.Document.Printer.PrinterName = printerNm
                        ifShow = False
                        Exit For
                    End If
                Next
            End If
        End If

        ' ifShow is passed as both the second and the third argument, so a matched printer turns
        ' both off together.
        PrintExtension.Print(report.Document, ifShow, ifShow, False)
    End Sub

    ''' <summary>
    ''' レポートをPDFに印刷する
    ''' </summary>
    ''' <param name="fileNm">ファイル名</param>
    Public Sub PrintToPdf(fileNm As String)
        Dim report As SectionReport = Nothing

        ' Same run-and-merge step as Print, so the PDF holds the pages of every report in sequence
        ' order.
        For Each srpt As SectionReport In Me.reports
            If report Is Nothing Then
                report = srpt
                report.Run()
            Else
                srpt.Run()
                report.Document.Pages.AddRange(srpt.Document.Pages)
            End If
        Next

        ' Writes the merged document to fileNm.
        Dim pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport
        pdf.Export(report.Document, fileNm)
    End Sub

End Class
