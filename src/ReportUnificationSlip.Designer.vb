<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ReportUnificationSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportUnificationSlip))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TotalKosu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalDkei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TotalUkei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Mark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadTotalKosu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadTotalDkei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadTotalUkei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadMark = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalKosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalDkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalUkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTotalKosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTotalDkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTotalUkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.TextBox11, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox12, Me.TextBox16, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23})
        Me.Detail.Height = 0.3307088!
        Me.Detail.Name = "Detail"
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "SyohnNm"
        Me.TextBox10.Height = 0.3307087!
        Me.TextBox10.Left = 0.0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 9.75pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox10.Text = "TextBox1"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 2.480315!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Jan"
        Me.TextBox11.Height = 0.3307087!
        Me.TextBox11.Left = 2.480315!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "vertical-align: middle"
        Me.TextBox11.Text = "0123456789012"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 1.299213!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "Kosu"
        Me.TextBox13.Height = 0.3307087!
        Me.TextBox13.Left = 5.275591!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "text-align: right; vertical-align: middle"
        Me.TextBox13.Text = "01234"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.472441!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "Urkin"
        Me.TextBox14.Height = 0.3307087!
        Me.TextBox14.Left = 7.165355!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "text-align: right; vertical-align: middle"
        Me.TextBox14.Text = "01234"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.5905512!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Urkei"
        Me.TextBox15.Height = 0.3307087!
        Me.TextBox15.Left = 7.952756!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "text-align: right; vertical-align: middle"
        Me.TextBox15.Text = "01234"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.8858268!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "Teika"
        Me.TextBox12.Height = 0.3307087!
        Me.TextBox12.Left = 8.838583!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "text-align: right; vertical-align: middle"
        Me.TextBox12.Text = "01234"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.5905511!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "TeikaKei"
        Me.TextBox16.Height = 0.3307087!
        Me.TextBox16.Left = 9.429134!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "text-align: right; vertical-align: middle"
        Me.TextBox16.Text = "01234"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.8858271!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "Color"
        Me.TextBox18.Height = 0.1653543!
        Me.TextBox18.Left = 3.779528!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: right; vertical-align: top"
        Me.TextBox18.Text = "0123456789012"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.6889764!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "Irisuu"
        Me.TextBox19.Height = 0.1653543!
        Me.TextBox19.Left = 3.779528!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "text-align: right; vertical-align: top"
        Me.TextBox19.Text = "0123456789012"
        Me.TextBox19.Top = 0.1653543!
        Me.TextBox19.Width = 0.6889763!
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.DataField = "SSize"
        Me.TextBox20.Height = 0.1653543!
        Me.TextBox20.Left = 4.468504!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: right; vertical-align: top"
        Me.TextBox20.Text = "0123456789012"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.492126!
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.DataField = "Box"
        Me.TextBox21.Height = 0.1653543!
        Me.TextBox21.Left = 4.468504!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "text-align: right; vertical-align: top"
        Me.TextBox21.Text = "0123456789012"
        Me.TextBox21.Top = 0.1653543!
        Me.TextBox21.Width = 0.492126!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "TaniName"
        Me.TextBox22.Height = 0.3307088!
        Me.TextBox22.Left = 4.96063!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "vertical-align: middle"
        Me.TextBox22.Text = "01"
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.3149607!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.TotalKosu, Me.TotalDkei, Me.TotalUkei, Me.Mark})
        Me.PageFooter.Height = 1.102362!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageCount}"
        Me.ReportInfo1.Height = 0.1574804!
        Me.ReportInfo1.Left = 2.606299!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.SummaryGroup = "GroupHeader4"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.04625979!
        Me.ReportInfo1.Visible = False
        Me.ReportInfo1.Width = 0.7874014!
        '
        'TotalKosu
        '
        Me.TotalKosu.Height = 0.3149606!
        Me.TotalKosu.Left = 5.275591!
        Me.TotalKosu.Name = "TotalKosu"
        Me.TotalKosu.Style = "text-align: right; vertical-align: middle"
        Me.TotalKosu.Text = "01234"
        Me.TotalKosu.Top = 0.0!
        Me.TotalKosu.Width = 0.472441!
        '
        'TotalDkei
        '
        Me.TotalDkei.Height = 0.3149606!
        Me.TotalDkei.Left = 7.952757!
        Me.TotalDkei.Name = "TotalDkei"
        Me.TotalDkei.Style = "text-align: right; vertical-align: middle"
        Me.TotalDkei.Text = "01234"
        Me.TotalDkei.Top = 0.0!
        Me.TotalDkei.Width = 0.8858271!
        '
        'TotalUkei
        '
        Me.TotalUkei.Height = 0.3149606!
        Me.TotalUkei.Left = 9.429132!
        Me.TotalUkei.Name = "TotalUkei"
        Me.TotalUkei.Style = "text-align: right; vertical-align: middle"
        Me.TotalUkei.Text = "01234"
        Me.TotalUkei.Top = 0.0!
        Me.TotalUkei.Width = 0.8858271!
        '
        'Mark
        '
        Me.Mark.Height = 0.3149606!
        Me.Mark.Left = 0.0!
        Me.Mark.Name = "Mark"
        Me.Mark.Style = "font-size: 12pt; vertical-align: middle; ddo-char-set: 128"
        Me.Mark.Text = "0123456789012"
        Me.Mark.Top = 0.1968504!
        Me.Mark.Width = 1.299213!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "SDate"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.DataField = "Tenpo"
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.DataField = "RegNo"
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox9, Me.TextBox8, Me.HeadTotalKosu, Me.HeadTotalDkei, Me.HeadTotalUkei, Me.HeadMark, Me.TextBox17})
        Me.GroupHeader4.DataField = "Denp"
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader4.Height = 1.259843!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader4.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "KaisyaName"
        Me.TextBox1.Height = 0.3346457!
        Me.TextBox1.Left = 0.2362205!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9.75pt; ddo-char-set: 128"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.2755906!
        Me.TextBox1.Width = 1.968504!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "TenpoName"
        Me.TextBox2.Height = 0.3346457!
        Me.TextBox2.Left = 0.2362205!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 9.75pt; ddo-char-set: 128"
        Me.TextBox2.Text = "TextBox1"
        Me.TextBox2.Top = 0.6102363!
        Me.TextBox2.Width = 1.968504!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "= UKAICD + ""－"" + UTENCD"
        Me.TextBox3.Height = 0.3346457!
        Me.TextBox3.Left = 2.283465!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "TextBox1"
        Me.TextBox3.Top = 0.6102363!
        Me.TextBox3.Width = 1.220472!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "BunruiCd"
        Me.TextBox4.Height = 0.3346457!
        Me.TextBox4.Left = 3.582677!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = "0000"
        Me.TextBox4.Top = 0.6102363!
        Me.TextBox4.Width = 0.4330709!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "DenpKubn"
        Me.TextBox5.Height = 0.3346457!
        Me.TextBox5.Left = 4.094489!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = "00"
        Me.TextBox5.Top = 0.6102363!
        Me.TextBox5.Width = 0.2362205!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Denp"
        Me.TextBox6.Height = 0.3346457!
        Me.TextBox6.Left = 4.429134!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: right"
        Me.TextBox6.Text = "00"
        Me.TextBox6.Top = 0.6102362!
        Me.TextBox6.Width = 1.023622!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "UTORICD"
        Me.TextBox7.Height = 0.3346457!
        Me.TextBox7.Left = 5.570866!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: right"
        Me.TextBox7.Text = "00"
        Me.TextBox7.Top = 0.6102362!
        Me.TextBox7.Width = 0.5732274!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "HacyuDate"
        Me.TextBox9.Height = 0.3346457!
        Me.TextBox9.Left = 8.700788!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Text = "000000"
        Me.TextBox9.Top = 0.6102363!
        Me.TextBox9.Width = 0.5511811!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "NohinDate"
        Me.TextBox8.Height = 0.3346457!
        Me.TextBox8.Left = 9.409449!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Text = "000000"
        Me.TextBox8.Top = 0.6102363!
        Me.TextBox8.Width = 0.551181!
        '
        'HeadTotalKosu
        '
        Me.HeadTotalKosu.DataField = "Kosu"
        Me.HeadTotalKosu.Height = 0.3149606!
        Me.HeadTotalKosu.Left = 5.056693!
        Me.HeadTotalKosu.Name = "HeadTotalKosu"
        Me.HeadTotalKosu.OutputFormat = resources.GetString("HeadTotalKosu.OutputFormat")
        Me.HeadTotalKosu.Style = "text-align: right"
        Me.HeadTotalKosu.SummaryGroup = "GroupHeader4"
        Me.HeadTotalKosu.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.HeadTotalKosu.Text = "01234"
        Me.HeadTotalKosu.Top = 0.944882!
        Me.HeadTotalKosu.Visible = False
        Me.HeadTotalKosu.Width = 0.472441!
        '
        'HeadTotalDkei
        '
        Me.HeadTotalDkei.DataField = "Urkei"
        Me.HeadTotalDkei.Height = 0.3149606!
        Me.HeadTotalDkei.Left = 6.796457!
        Me.HeadTotalDkei.Name = "HeadTotalDkei"
        Me.HeadTotalDkei.OutputFormat = resources.GetString("HeadTotalDkei.OutputFormat")
        Me.HeadTotalDkei.Style = "text-align: right"
        Me.HeadTotalDkei.SummaryGroup = "GroupHeader4"
        Me.HeadTotalDkei.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.HeadTotalDkei.Text = "01234"
        Me.HeadTotalDkei.Top = 0.944882!
        Me.HeadTotalDkei.Visible = False
        Me.HeadTotalDkei.Width = 0.8858271!
        '
        'HeadTotalUkei
        '
        Me.HeadTotalUkei.DataField = "TeikaKei"
        Me.HeadTotalUkei.Height = 0.3149606!
        Me.HeadTotalUkei.Left = 7.952756!
        Me.HeadTotalUkei.Name = "HeadTotalUkei"
        Me.HeadTotalUkei.OutputFormat = resources.GetString("HeadTotalUkei.OutputFormat")
        Me.HeadTotalUkei.Style = "text-align: right"
        Me.HeadTotalUkei.SummaryGroup = "GroupHeader4"
        Me.HeadTotalUkei.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.HeadTotalUkei.Text = "01234"
        Me.HeadTotalUkei.Top = 0.944882!
        Me.HeadTotalUkei.Visible = False
        Me.HeadTotalUkei.Width = 0.8858271!
        '
        'HeadMark
        '
        Me.HeadMark.DataField = "Mark"
        Me.HeadMark.Height = 0.3149606!
        Me.HeadMark.Left = 0.9055119!
        Me.HeadMark.Name = "HeadMark"
        Me.HeadMark.Text = "0123456789012"
        Me.HeadMark.Top = 0.944882!
        Me.HeadMark.Visible = False
        Me.HeadMark.Width = 1.299213!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "SystmNm"
        Me.TextBox17.Height = 0.6692914!
        Me.TextBox17.Left = 6.614174!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "font-size: 9.75pt; ddo-char-set: 128"
        Me.TextBox17.Text = "TextBox1"
        Me.TextBox17.Top = 0.2755906!
        Me.TextBox17.Width = 1.968504!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "UrkinDecimal"
        Me.TextBox23.Height = 0.3307088!
        Me.TextBox23.Left = 7.755906!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "text-align: left; vertical-align: middle"
        Me.TextBox23.Text = "01"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.1968489!
        '
        'ReportUnificationSlip
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.3228346!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5511811!
        Me.PageSettings.PaperHeight = 5.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperName = "ユーザー定義のサイズ"
        Me.PageSettings.PaperWidth = 10.98!
        Me.PrintWidth = 10.47244!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ ゴシック""; font-size: 12pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""MS UI Gothic""; ddo-char-set: 128", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""MS UI Gothic""; ddo-char-set: 128", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalKosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalDkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalUkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalKosu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalDkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalUkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TotalKosu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TotalDkei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TotalUkei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadTotalKosu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadTotalDkei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadTotalUkei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Mark As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents HeadMark As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
