Partial Public Class ReportShipmentSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    ' 摘要: the hidden HeadTotalMemo of the slip's group header, carried into the page footer.
    Private TotalMemoValue As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs as the group header is about to print and stores its HeadTotalMemo text, so the page
    ''' footer can show that group's value.
    ''' </summary>
    Private Sub GroupHeader3_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader3.BeforePrint
        TotalMemoValue = HeadTotalMemo.Text
    End Sub

    ''' <summary>
    ''' Copies the value stored by the group header handler into the footer, so pages after the
    ''' group's first one still show it.
    ''' </summary>
    Private Sub PageFooter_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter.BeforePrint
        TotalMemo.Text = TotalMemoValue
    End Sub

    ''' <summary>
    ''' デザイナで設定された値の初期化を行います。
    ''' </summary>
    ''' <remarks>
    ''' 注意: 編集は慎重に行ってください。
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportShipmentSlip))
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "text-align: center"
        Me.Label31.Text = "コード"
        Me.Label31.Top = 1.102363!
        Me.Label31.Width = 0.7086618!
        '
        'Label32
        '
        Me.Label32.Height = 0.3149607!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 5.039371!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "text-align: center"
        Me.Label32.Text = "カラー/規格"
        Me.Label32.Top = 1.102362!
        Me.Label32.Width = 0.8661423!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.MeisaiKubn, Me.TextBox10})
        Me.Detail.Height = 0.472441!
        Me.Detail.Name = "Detail"
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Hacyu"
        Me.TextBox11.Height = 0.472441!
        Me.TextBox11.Left = 0.8661418!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "〇"
        Me.TextBox11.Top = 2.842171E-14!
        Me.TextBox11.Width = 0.3937006!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Tyokuso"
        Me.TextBox12.Height = 0.472441!
        Me.TextBox12.Left = 1.653543!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox12.Text = "〇"
        Me.TextBox12.Top = 0!
        Me.TextBox12.Width = 0.3937005!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "Hinban"
        Me.TextBox13.Height = 0.2362205!
        Me.TextBox13.Left = 2.047244!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox13.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox13.Text = "123456789012345"
        Me.TextBox13.Top = 0!
        Me.TextBox13.Width = 1.181102!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "Jan"
        Me.TextBox14.Height = 0.2362205!
        Me.TextBox14.Left = 3.385827!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox14.Text = "1234567890123"
        Me.TextBox14.Top = 0!
        Me.TextBox14.Width = 1.023622!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Color"
        Me.TextBox15.Height = 0.2362205!
        Me.TextBox15.Left = 4.80315!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox15.Text = "123456789012345"
        Me.TextBox15.Top = 0!
        Me.TextBox15.Width = 1.102362!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "SyohnNm"
        Me.TextBox16.Height = 0.2362205!
        Me.TextBox16.Left = 2.047244!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox16.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox16.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.TextBox16.Top = 0.2362205!
        Me.TextBox16.Width = 3.858268!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "ZKosu"
        Me.TextBox17.Height = 0.2362205!
        Me.TextBox17.Left = 5.905512!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox17.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox17.Text = "(123,456)"
        Me.TextBox17.Top = 0!
        Me.TextBox17.Width = 0.7086606!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "Kosu"
        Me.TextBox18.Height = 0.2362205!
        Me.TextBox18.Left = 5.905513!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox18.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox18.Text = "1,234,567"
        Me.TextBox18.Top = 0.2362205!
        Me.TextBox18.Width = 0.7086604!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "Teika"
        Me.TextBox19.Height = 0.2362205!
        Me.TextBox19.Left = 6.614174!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox19.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox19.Text = "1,234,567"
        Me.TextBox19.Top = 0.2362205!
        Me.TextBox19.Width = 0.7086604!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "NokiDate"
        Me.TextBox20.Height = 0.2362205!
        Me.TextBox20.Left = 8.031497!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox20.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox20.Text = "2017/12/12"
        Me.TextBox20.Top = 0.2362205!
        Me.TextBox20.Width = 0.8661416!
        '
        'MeisaiKubn
        '
        Me.MeisaiKubn.DataField = "MeisaiKubn"
        Me.MeisaiKubn.Height = 0.1979167!
        Me.MeisaiKubn.HyperLink = Nothing
        Me.MeisaiKubn.Left = 0.07874012!
        Me.MeisaiKubn.Name = "MeisaiKubn"
        Me.MeisaiKubn.Style = ""
        Me.MeisaiKubn.Text = "MeisaiKubn"
        Me.MeisaiKubn.Top = 0.1145669!
        Me.MeisaiKubn.Visible = False
        Me.MeisaiKubn.Width = 0.5511812!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "ZaikoMark"
        Me.TextBox10.Height = 0.472441!
        Me.TextBox10.Left = 0.4724409!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox10.Text = "〇"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 0.3937005!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.TotalMemo, Me.ReportInfo1})
        Me.PageFooter.Height = 0.2362205!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label34
        '
        Me.Label34.Height = 0.1968504!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.1574803!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = ""
        Me.Label34.Text = "摘要："
        Me.Label34.Top = 0.03937008!
        Me.Label34.Width = 0.472441!
        '
        'TotalMemo
        '
        Me.TotalMemo.Height = 0.1968504!
        Me.TotalMemo.Left = 0.6299213!
        Me.TotalMemo.Name = "TotalMemo"
        Me.TotalMemo.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TotalMemo.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.TotalMemo.Top = 0.03937008!
        Me.TotalMemo.Width = 6.535434!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageCount}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 8.267717!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.SummaryGroup = "GroupHeader3"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Visible = False
        Me.ReportInfo1.Width = 1.0!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "SDate"
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.472441!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.07874016!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: center"
        Me.Label35.Text = ""
        Me.Label35.Top = 2.842171E-14!
        Me.Label35.Width = 0.3937008!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.472441!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.472441!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-align: center"
        Me.Label36.Text = ""
        Me.Label36.Top = 2.842171E-14!
        Me.Label36.Width = 0.3937007!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.472441!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.8661417!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "text-align: center"
        Me.Label37.Text = ""
        Me.Label37.Top = 2.842171E-14!
        Me.Label37.Width = 0.3937007!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.472441!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.259842!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "text-align: center"
        Me.Label38.Text = ""
        Me.Label38.Top = 2.842171E-14!
        Me.Label38.Width = 0.3937007!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.472441!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.653544!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "text-align: center"
        Me.Label39.Text = ""
        Me.Label39.Top = 2.842171E-14!
        Me.Label39.Width = 0.3937007!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.472441!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 8.897638!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "text-align: center"
        Me.Label40.Text = ""
        Me.Label40.Top = 2.842171E-14!
        Me.Label40.Width = 0.3937007!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.472441!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 8.0315!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "text-align: center"
        Me.Label41.Text = ""
        Me.Label41.Top = 2.842171E-14!
        Me.Label41.Width = 0.8661417!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.472441!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 7.322833!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "text-align: center"
        Me.Label42.Text = ""
        Me.Label42.Top = 2.842171E-14!
        Me.Label42.Width = 0.7086618!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.472441!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.614174!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "text-align: center"
        Me.Label43.Text = ""
        Me.Label43.Top = 2.842171E-14!
        Me.Label43.Width = 0.7086591!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.472441!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.905513!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-align: center"
        Me.Label44.Text = ""
        Me.Label44.Top = 2.842171E-14!
        Me.Label44.Width = 0.7086618!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.472441!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.047245!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "text-align: center"
        Me.Label45.Text = ""
        Me.Label45.Top = 2.842171E-14!
        Me.Label45.Width = 3.858267!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.472441!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.07874018!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "text-align: center"
        Me.Label46.Text = ""
        Me.Label46.Top = 0.4724407!
        Me.Label46.Width = 0.3937007!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.472441!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.472441!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "text-align: center"
        Me.Label47.Text = ""
        Me.Label47.Top = 0.4724407!
        Me.Label47.Width = 0.3937007!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.472441!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.8661417!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "text-align: center"
        Me.Label48.Text = ""
        Me.Label48.Top = 0.4724407!
        Me.Label48.Width = 0.3937007!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.472441!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 1.259842!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "text-align: center"
        Me.Label49.Text = ""
        Me.Label49.Top = 0.4724407!
        Me.Label49.Width = 0.3937007!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.472441!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 1.653544!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "text-align: center"
        Me.Label50.Text = ""
        Me.Label50.Top = 0.4724407!
        Me.Label50.Width = 0.3937007!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.472441!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 8.897638!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: center"
        Me.Label51.Text = ""
        Me.Label51.Top = 0.4724407!
        Me.Label51.Width = 0.3937007!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.472441!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 8.0315!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: center"
        Me.Label52.Text = ""
        Me.Label52.Top = 0.4724407!
        Me.Label52.Width = 0.8661417!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.472441!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 7.322833!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "text-align: center"
        Me.Label53.Text = ""
        Me.Label53.Top = 0.4724407!
        Me.Label53.Width = 0.7086618!
        '
        'Label54
        '
        Me.Label54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.472441!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 6.614174!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: center"
        Me.Label54.Text = ""
        Me.Label54.Top = 0.4724407!
        Me.Label54.Width = 0.7086591!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.472441!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.905513!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "text-align: center"
        Me.Label55.Text = ""
        Me.Label55.Top = 0.4724407!
        Me.Label55.Width = 0.7086618!
        '
        'Label56
        '
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.472441!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 2.047245!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "text-align: center"
        Me.Label56.Text = ""
        Me.Label56.Top = 0.4724407!
        Me.Label56.Width = 3.858267!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.472441!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.07874016!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-align: center"
        Me.Label57.Text = ""
        Me.Label57.Top = 0.9448817!
        Me.Label57.Width = 0.3937007!
        '
        'Label58
        '
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.472441!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.472441!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: center"
        Me.Label58.Text = ""
        Me.Label58.Top = 0.9448817!
        Me.Label58.Width = 0.3937007!
        '
        'Label59
        '
        Me.Label59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Height = 0.472441!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.8661417!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "text-align: center"
        Me.Label59.Text = ""
        Me.Label59.Top = 0.9448817!
        Me.Label59.Width = 0.3937007!
        '
        'Label60
        '
        Me.Label60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Height = 0.472441!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.259842!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: center"
        Me.Label60.Text = ""
        Me.Label60.Top = 0.9448817!
        Me.Label60.Width = 0.3937007!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.472441!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 1.653544!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-align: center"
        Me.Label61.Text = ""
        Me.Label61.Top = 0.9448817!
        Me.Label61.Width = 0.3937007!
        '
        'Label62
        '
        Me.Label62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.472441!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 8.897638!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "text-align: center"
        Me.Label62.Text = ""
        Me.Label62.Top = 0.9448817!
        Me.Label62.Width = 0.3937007!
        '
        'Label63
        '
        Me.Label63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Height = 0.472441!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 8.0315!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: center"
        Me.Label63.Text = ""
        Me.Label63.Top = 0.9448817!
        Me.Label63.Width = 0.8661417!
        '
        'Label64
        '
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.472441!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 7.322833!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: center"
        Me.Label64.Text = ""
        Me.Label64.Top = 0.9448817!
        Me.Label64.Width = 0.7086618!
        '
        'Label65
        '
        Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Height = 0.472441!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.614174!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: center"
        Me.Label65.Text = ""
        Me.Label65.Top = 0.9448817!
        Me.Label65.Width = 0.7086591!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.472441!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 5.905513!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: center"
        Me.Label66.Text = ""
        Me.Label66.Top = 0.9448817!
        Me.Label66.Width = 0.7086618!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.472441!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 2.047245!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "text-align: center"
        Me.Label67.Text = ""
        Me.Label67.Top = 0.9448817!
        Me.Label67.Width = 3.858267!
        '
        'Label68
        '
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.472441!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.07874018!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "text-align: center"
        Me.Label68.Text = ""
        Me.Label68.Top = 1.417323!
        Me.Label68.Width = 0.3937007!
        '
        'Label69
        '
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.472441!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.4724411!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "text-align: center"
        Me.Label69.Text = ""
        Me.Label69.Top = 1.417323!
        Me.Label69.Width = 0.3937007!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.472441!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.8661417!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "text-align: center"
        Me.Label70.Text = ""
        Me.Label70.Top = 1.417323!
        Me.Label70.Width = 0.3937007!
        '
        'Label71
        '
        Me.Label71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.472441!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 1.259842!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-align: center"
        Me.Label71.Text = ""
        Me.Label71.Top = 1.417323!
        Me.Label71.Width = 0.3937007!
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.472441!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.653544!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: center"
        Me.Label72.Text = ""
        Me.Label72.Top = 1.417323!
        Me.Label72.Width = 0.3937007!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.472441!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 8.897638!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "text-align: center"
        Me.Label73.Text = ""
        Me.Label73.Top = 1.417323!
        Me.Label73.Width = 0.3937007!
        '
        'Label74
        '
        Me.Label74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.472441!

    End Sub

End Class
