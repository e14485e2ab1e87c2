Imports System.IO

Partial Public Class ReportDirectOrderSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Property Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private Property NohinKyakuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Property CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents IraiKyakuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TenpoTel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TenpoFax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents HeadTenpoTel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadTenpoFax As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ' 店舗電話データを保持しておくグローバル変数
    Private TenpoTelValue As String
    ''' <summary>
    ''' These hold the values from the most recently printed GroupHeader4, so a page's footer shows
    ''' the last group that started on or before that page. Before the first header prints, both are
    ''' Nothing.
    ''' </summary>
    Private TenpoFaxValue As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ReportDirectOrderSlip_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        '▼==== 帳票個別 
        If File.Exists("ReportDirectOrderSlip.bmp") Then
            ' The path is relative, so it resolves against the process's working directory, not
            ' the report's location. Image.FromFile keeps the file open while the image exists.
            Picture1.Image = Image.FromFile("ReportDirectOrderSlip.bmp")
        Else
            ' With no logo file the picture is cleared, so the slip prints without a logo.
            Picture1.Image = Nothing
        End If
        '▲====
    End Sub

    ' グループヘッダー展開時に店舗情報を変数に格納
    Private Sub GroupHeader4_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader4.BeforePrint

        ' This must run before the page footer's BeforePrint on the same page. Otherwise the
        ' footer repeats the previous group's phone and fax.
        TenpoTelValue = HeadTenpoTel.Text
        TenpoFaxValue = HeadTenpoFax.Text

    End Sub

    ' フッターの店舗電話を、変数値で書き換え
    Private Sub PageFooter_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter.BeforePrint

        TenpoTel.Text = TenpoTelValue
        TenpoFax.Text = TenpoFaxValue

    End Sub

    Private Sub GroupHeader4_Format(sender As Object, e As EventArgs) Handles GroupHeader4.Format

        If (String.IsNullOrWhiteSpace(Convert.ToString(NohinKyakuName.Value))) = False Then
            ' The text is built from Value, not Text, so formatting again gives "山田 様" rather than
            ' "山田 様 様". A blank or Nothing value stays empty with no honorific.
            NohinKyakuName.Text = CStr(NohinKyakuName.Value) & " 様"
        End If

    End Sub


    ''' <summary>
    ''' Exactly one of CheckBox1 and CheckBox2 is checked on each pass. CheckBox1 means a requester
    ''' exists and selects the 承り書 title.
    ''' </summary>
    Private Sub GroupHeader5_Format(sender As Object, e As EventArgs) Handles GroupHeader5.Format

        ' 依頼主がある場合であって
        If (String.IsNullOrWhiteSpace(Convert.ToString(IraiKyakuName.Value))) = False Then
            ' 依頼主様を入力
            IraiKyakuName.Text = CStr(IraiKyakuName.Value) & " 様"
            'タイトルは「承り書」とし 文言は「ご依頼いただきました、以下内容で承りました。」
            CheckBox1.Checked = True
            CheckBox2.Checked = False
        Else
            ' With no requester, the name box is left as bound and CheckBox2 selects the other
            ' title.
            CheckBox1.Checked = False
            CheckBox2.Checked = True
        End If

    End Sub


End Class
