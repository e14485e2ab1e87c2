' Event handlers that fill in and show or hide fields on a sectioned delivery-slip report. The
' group header's Format event adds the honorific to the customer name and loads a per-store bitmap
' logo. Its BeforePrint event copies the header's total fields into the TotalMemoValue, FareValue
' and related fields. PageFooter_BeforePrint later prints those fields, or blanks them, depending
' on whether ReportInfo1 and ReportInfo2 show the same text. AmountVisible and Detail_Format share
' amountVisibleValue, so hiding amounts through the property also holds against the per-row
' visibility Detail_Format sets.
Imports System.IO
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

Partial Public Class ReportDeliverySlip
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Footer amount boxes: PageFooter_BeforePrint writes their text, and AmountVisible controls
    ''' whether they are shown.
    ''' </summary>
    Private WithEvents TotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ExcludingTax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubtotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Fare As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TotalMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    ''' <summary>
    ''' Header boxes whose text GroupHeader4_BeforePrint copies into the shared fields that the page
    ''' footer prints.
    ''' </summary>
    Private WithEvents HeadTotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadExcludingTax As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadSubtotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadFare As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadTotalMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Tenpo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MeisaiKubn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents HeadKmfTaxKubn As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo4 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' Defaults to True, so amounts show unless AmountVisible is set to False. Detail_Format reads
    ''' it on every row.
    ''' </summary>
    Private amountVisibleValue As Boolean = True

    ''' <summary>
    ''' 金額項目の表示/非表示を設定する
    ''' </summary>
    Public WriteOnly Property AmountVisible As Boolean

        Set(value As Boolean)
            ' The value is kept because Detail_Format resets Urkin and Urkei visibility for each
            ' row. Without this field, the first detail row would show the amounts again after the
            ' property hid them.
            amountVisibleValue = value
            Urkin.Visible = value
            Urkei.Visible = value
            Fare.Visible = value
            SubtotalAmount.Visible = value
            ExcludingTax.Visible = value
            TotalAmount.Visible = value
        End Set
    End Property

#Region "ページヘッダー蓄積用変数"
#End Region

    Private Sub ReportDeliverySlip_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize


    End Sub

    Private Sub GroupHeader4_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader4.Format
        '客名が入っていなければ様をつけない
        If String.IsNullOrWhiteSpace(Convert.ToString(KyakuName2.Value)) Then
            KyakuName.Text = Convert.ToString(KyakuName.Value) & " 様"
        Else
            KyakuName2.Text = CType(KyakuName2.Value, String) & " 様"
        End If

        '店名の上に店のロゴ画像を貼る
        Dim strPictureFilePath As String
        Dim TenpoCD As Integer

        ' TryParse leaves TenpoCD at 0 when Tenpo is empty or not an integer, so such groups look
        ' for "ReportDeliverySlip_0.bmp".
        Integer.TryParse(Convert.ToString(Tenpo.Value), TenpoCD)
        ' For example, Tenpo "12" gives "ReportDeliverySlip_12.bmp". The path is relative, so it
        ' is resolved against the process's current directory.
        strPictureFilePath = String.Format("ReportDeliverySlip_{0}.bmp", TenpoCD)

        ' The previous group's logo is released, so its file does not stay open.
        If Picture1.Image IsNot Nothing Then Picture1.Image.Dispose()
        If File.Exists(strPictureFilePath) Then
            Picture1.Image = Image.FromFile(strPictureFilePath)
        Else
            ' Clearing the reference keeps the control from holding the image that was just
            ' disposed. A store with no bitmap gets no logo rather than the previous store's logo.
            Picture1.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Runs for each group header. The values stored here are read by PageFooter_BeforePrint, so
    ''' the footer prints whatever the most recent header stored.
    ''' </summary>
    Private Sub GroupHeader4_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader4.BeforePrint
        Dim pageInfo As Integer
        Dim excludingTaxInfo As Integer

        '次頁に繰越すべき値を取得する
        TotalMemoValue = HeadTotalMemo.Text
        FareValue = HeadFare.Text
        SubtotalAmountValue = HeadSubtotalAmount.Text
        ExcludingTaxValue = HeadExcludingTax.Text
        TotalAmountValue = HeadTotalAmount.Text

        ' A missing or non-numeric tax code also parses to 0, so it clears the two values the same
        ' way. For example, "1" keeps them and "" clears them.
        Integer.TryParse(HeadKmfTaxKubn.Text, excludingTaxInfo)
        If excludingTaxInfo = 0 Then
            '非課税の場合税抜き金額、合計金額を空にする
            ExcludingTaxValue = String.Empty
            TotalAmountValue = String.Empty
        End If

        '2ページ目以降である場合「つづく」を表示する
        Integer.TryParse(ReportInfo4.Text, pageInfo)
        ReportInfo3.Visible = (pageInfo > 1)

    End Sub

    Private Sub PageFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint

        ' The memo is carried onto every page, whichever branch below runs.
        TotalMemo.Text = TotalMemoValue

        ' Only when the two report-info texts are equal are the carried totals printed. On every
        ' other page the amount boxes are blanked and TotalAmount shows the "次頁へ" marker instead.
        If ReportInfo1.Text = ReportInfo2.Text Then
            Fare.Text = FareValue
            SubtotalAmount.Text = SubtotalAmountValue
            ExcludingTax.Text = ExcludingTaxValue
            TotalAmount.Text = TotalAmountValue

        Else
            Fare.Text = String.Empty
            SubtotalAmount.Text = String.Empty
            ExcludingTax.Text = String.Empty
            ' This only sets the text, so the marker is still hidden when AmountVisible was set to
            ' False.
            TotalAmount.Text = "次頁へ"
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' Integer.Parse throws when MeisaiKubn is empty or not numeric, so every detail row needs
        ' a numeric code. A comment line hides the row's quantity and amount columns.
        Dim visible As Boolean = (Not Integer.Parse(MeisaiKubn.Value.ToString) = clsQFLA.MeisaiKubn.Denpcmt)
        TextBox10.Visible = visible
        TextBox12.Visible = visible
        TextBox13.Visible = visible
        TextBox14.Visible = visible
        TextBox15.Visible = visible
        ' AndAlso lets AmountVisible override the per-row choice. A normal row still hides Urkin
        ' and Urkei when amounts have been turned off.
        Urkin.Visible = visible AndAlso amountVisibleValue
        Urkei.Visible = visible AndAlso amountVisibleValue
    End Sub

End Class
