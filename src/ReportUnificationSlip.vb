''' <summary>
''' Carries a group header's totals and mark down to the page footer and picks a printer. The
''' header's BeforePrint saves four text values in fields, and the footer's BeforePrint writes them
''' back, so the footer shows the values of whichever header printed last; before any header prints
''' they are Nothing. ReportStart runs once per run, before the group header's Format event tidies
''' one text box.
''' </summary>
Public Class ReportUnificationSlip
    ' NOTE: 無地伝票印字不具合対応 start -->
    ''' <summary>小計</summary>
    Private TotalKosuValue As String
    ''' <summary>Ｄ欄</summary>
    Private TotalDkeiValue As String
    ''' <summary>Ｕ欄</summary>
    Private TotalUkeiValue As String
    ''' <summary>印</summary>
    Private MarkValue As String
    ' <-- end

    ''' <summary>使用プリンタ OKI_MICROLINE_8460HU</summary>
    Public ReadOnly OKI_MICROLINE_8460HU2 As String = "OKI MICROLINE 8460HU2"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub GroupHeader4_BeforePrint(sender As Object, e As System.EventArgs) Handles GroupHeader4.BeforePrint
        ' NOTE: 無地伝票印字不具合対応 start -->
        TotalKosuValue = HeadTotalKosu.Text
        TotalDkeiValue = HeadTotalDkei.Text
        TotalUkeiValue = HeadTotalUkei.Text
        MarkValue = HeadMark.Text
        ' <-- end
    End Sub

    Private Sub PageFooter_BeforePrint(sender As System.Object, e As System.EventArgs) Handles PageFooter.BeforePrint
        ' NOTE: 無地伝票印字不具合対応 start -->
        TotalKosu.Text = TotalKosuValue
        TotalDkei.Text = TotalDkeiValue
        TotalUkei.Text = TotalUkeiValue
        Mark.Text = MarkValue
        ' <-- end
    End Sub

    Private Sub GroupHeader4_Format(sender As System.Object, e As System.EventArgs) Handles GroupHeader4.Format

        ' 「－」を取り除く
        If Not String.IsNullOrWhiteSpace(CStr(TextBox3.Value)) Then
            ' Outer spaces are trimmed first, then leading and trailing full-width dashes, so "
            ' －12－ " becomes "12"; dashes in the middle stay.
            TextBox3.Text = CStr(TextBox3.Value).Trim.Trim("－"c)
        End If
    End Sub

    Private Sub ReportUnificationSlip_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' 発行プリンタ指定
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String).Any(Function(s As String) s = OKI_MICROLINE_8460HU2) Then
            ' The printer changes only when this exact name is among the installed printers;
            ' otherwise the report's printer setting stays as it was.
            Me.Document.Printer.PrinterName = OKI_MICROLINE_8460HU2
        End If
    End Sub

End Class
