Imports System.ComponentModel
Imports GrapeCity.ActiveReports

Partial Public Class ReportDirectOrderSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportDirectOrderSlip))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.NohinKyakuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TenpoTel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TenpoFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.IraiKyakuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.HeadTenpoTel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadTenpoFax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NohinKyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenpoTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenpoFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IraiKyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTenpoTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTenpoFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading1"
        Me.Label1.Height = 0.3149606!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.464567!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: justify; text-justify: distribute-all-lines"
        Me.Label1.Text = "注　文　書　【FAX】"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.283465!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Double]
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.07874012!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center"
        Me.Label2.Text = "【注文番号】"
        Me.Label2.Top = 0.1574803!
        Me.Label2.Width = 0.8661417!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Double]
        Me.TextBox1.DataField = "PlaceDenp"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.9448819!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Text = "H-01234567"
        Me.TextBox1.Top = 0.1574803!
        Me.TextBox1.Width = 0.8661417!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Double]
        Me.TextBox3.ClassName = "Heading1"
        Me.TextBox3.DataField = "SiireName"
        Me.TextBox3.Height = 0.3149606!
        Me.TextBox3.Left = 2.362205!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.5511811!
        Me.TextBox3.Width = 4.015749!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Double]
        Me.TextBox4.ClassName = "Heading1"
        Me.TextBox4.Height = 0.3149606!
        Me.TextBox4.Left = 6.377953!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = "御中"
        Me.TextBox4.Top = 0.5511811!
        Me.TextBox4.Width = 0.5511813!
        '
        'Picture1
        '
        Me.Picture1.Height = 0.6299213!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 7.086615!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.Picture1.Top = 0.2362205!
        Me.Picture1.Width = 2.204725!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.3149608!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.622047!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = ""
        Me.Label3.Text = ""
        Me.Label3.Top = 1.102362!
        Me.Label3.Width = 3.543307!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.3149607!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.622047!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = ""
        Me.Label4.Top = 1.417323!
        Me.Label4.Width = 5.669291!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.3149607!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.165355!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 1.102362!
        Me.Label5.Width = 2.125984!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.2362205!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.622047!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: left"
        Me.Label11.Text = ""
        Me.Label11.Top = 1.811024!
        Me.Label11.Width = 0.3149607!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.937008!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center; text-justify: auto"
        Me.Label6.Text = "商　品　名"
        Me.Label6.Top = 1.811024!
        Me.Label6.Width = 3.464567!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.401575!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center"
        Me.Label7.Text = "個数"
        Me.Label7.Top = 1.811024!
        Me.Label7.Width = 0.4724414!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.874017!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "上  代"
        Me.Label8.Top = 1.811024!
        Me.Label8.Width = 0.6299207!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 8.503938!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: center"
        Me.Label9.Text = "備考"
        Me.Label9.Top = 1.811024!
        Me.Label9.Width = 0.7873983!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.472441!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.07874016!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = ""
        Me.Label10.Text = ""
        Me.Label10.Top = 1.102362!
        Me.Label10.Width = 3.464567!
        '
        'Label17
        '
        Me.Label17.Height = 0.2362205!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.015749!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: left"
        Me.Label17.Text = "コード"
        Me.Label17.Top = 1.811024!
        Me.Label17.Width = 0.629921!
        '
        'Label18
        '
        Me.Label18.Height = 0.2362205!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.456693!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "text-align: left"
        Me.Label18.Text = "カラー・規格"
        Me.Label18.Top = 1.811024!
        Me.Label18.Width = 0.8661423!
        '
        'Label64
        '
        Me.Label64.Height = 0.3149607!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.700788!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: left"
        Me.Label64.Text = "【発 注 日】"
        Me.Label64.Top = 1.102362!
        Me.Label64.Width = 0.8661417!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "EraName"
        Me.TextBox5.Height = 0.3149607!
        Me.TextBox5.Left = 4.566929!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox5.Text = "平成"
        Me.TextBox5.Top = 1.102362!
        Me.TextBox5.Visible = False
        Me.TextBox5.Width = 0.3937008!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "YY"
        Me.TextBox6.Height = 0.3149607!
        Me.TextBox6.Left = 4.96063!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox6.Text = "30"
        Me.TextBox6.Top = 1.102362!
        Me.TextBox6.Width = 0.3937007!
        '
        'Label65
        '
        Me.Label65.Height = 0.3149607!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.354331!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: center"
        Me.Label65.Text = "年"
        Me.Label65.Top = 1.102362!
        Me.Label65.Width = 0.2362206!
        '
        'Label66
        '
        Me.Label66.Height = 0.3149607!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 5.984252!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: center"
        Me.Label66.Text = "月"
        Me.Label66.Top = 1.102362!
        Me.Label66.Width = 0.2362203!
        '
        'Label67
        '
        Me.Label67.Height = 0.3149607!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 6.614174!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "text-align: center"
        Me.Label67.Text = "日"
        Me.Label67.Top = 1.102362!
        Me.Label67.Width = 0.2362206!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "MM"
        Me.TextBox7.Height = 0.3149607!
        Me.TextBox7.Left = 5.590551!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox7.Text = "30"
        Me.TextBox7.Top = 1.102362!
        Me.TextBox7.Width = 0.3937008!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "DD"
        Me.TextBox8.Height = 0.3149607!
        Me.TextBox8.Left = 6.220473!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox8.Text = "30"
        Me.TextBox8.Top = 1.102362!
        Me.TextBox8.Width = 0.3937008!
        '
        'Label68
        '
        Me.Label68.Height = 0.3149607!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 7.165355!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "text-align: left"
        Me.Label68.Text = "【発注者】"
        Me.Label68.Top = 1.102362!
        Me.Label68.Width = 0.7874014!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TantoName"
        Me.TextBox9.Height = 0.3149607!
        Me.TextBox9.Left = 7.952756!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox9.Text = "あいうえ　おかき"
        Me.TextBox9.Top = 1.102362!
        Me.TextBox9.Width = 1.338583!
        '
        'Label69
        '
        Me.Label69.Height = 0.1968504!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0.07874018!
        Me.Label69.Name = "Label69"
        Me.Label69.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label69.Style = "text-align: left"
        Me.Label69.Text = "直送先(お届け先)"
        Me.Label69.Top = 0.9055119!
        Me.Label69.Width = 1.259843!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.472441!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.07874014!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = ""
        Me.Label70.Text = ""
        Me.Label70.Top = 1.574803!
        Me.Label70.Width = 3.464567!
        '
        'Label71
        '
        Me.Label71.Height = 0.1968504!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.07874016!
        Me.Label71.Name = "Label71"
        Me.Label71.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label71.Style = "text-align: left"
        Me.Label71.Text = "お客様名"
        Me.Label71.Top = 1.102362!
        Me.Label71.Width = 1.259842!
        '
        'NohinKyakuName
        '
        Me.NohinKyakuName.DataField = "NohinKyakuName"
        Me.NohinKyakuName.Height = 0.1968504!
        Me.NohinKyakuName.Left = 0.07874016!
        Me.NohinKyakuName.Name = "NohinKyakuName"
        Me.NohinKyakuName.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.NohinKyakuName.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.NohinKyakuName.Text = "テスト商会 様"
        Me.NohinKyakuName.Top = 1.338583!
        Me.NohinKyakuName.Width = 3.464567!
        '
        'Label72
        '
        Me.Label72.Height = 0.1968504!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.07874014!
        Me.Label72.Name = "Label72"
        Me.Label72.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label72.Style = "text-align: left"
        Me.Label72.Text = "TEL："
        Me.Label72.Top = 1.811024!
        Me.Label72.Width = 0.3937008!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "NohinKyakuTel"
        Me.TextBox11.Height = 0.1968504!
        Me.TextBox11.Left = 0.472441!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox11.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "000-000-0000"
        Me.TextBox11.Top = 1.811024!
        Me.TextBox11.Width = 2.992126!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox13, Me.TextBox15, Me.TextBox16, Me.TextBox18, Me.TextBox19, Me.TextBox10})
        Me.Detail.Height = 0.3543307!
        Me.Detail.Name = "Detail"
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "Hinban"
        Me.TextBox13.Height = 0.1771654!
        Me.TextBox13.Left = 3.937008!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox13.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox13.Text = "123456789012345"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 1.181102!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Color"
        Me.TextBox15.Height = 0.1771654!
        Me.TextBox15.Left = 6.299212!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox15.Text = "123456789012345"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 1.102362!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "SyohnNm"
        Me.TextBox16.Height = 0.1771654!
        Me.TextBox16.Left = 3.937008!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox16.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox16.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.TextBox16.Top = 0.1771654!
        Me.TextBox16.Width = 3.464567!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "Kosu"
        Me.TextBox18.Height = 0.1771654!
        Me.TextBox18.Left = 7.401575!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox18.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox18.Text = "1,234"
        Me.TextBox18.Top = 0.1771654!
        Me.TextBox18.Width = 0.4724402!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "Teika"
        Me.TextBox19.Height = 0.1771654!
        Me.TextBox19.Left = 7.874016!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox19.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox19.Text = "1,234,567"
        Me.TextBox19.Top = 0.1771654!
        Me.TextBox19.Width = 0.6299205!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.3543307!
        Me.TextBox10.Left = 3.622047!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox10.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox10.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox10.SummaryGroup = "GroupHeader4"
        Me.TextBox10.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.TextBox10.Text = "12345"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.3149607!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label77, Me.Label78, Me.Label79, Me.Label85, Me.Label83, Me.TenpoTel, Me.Label84, Me.TenpoFax, Me.ReportInfo1})
        Me.PageFooter.Height = 0.7874016!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label77
        '
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.[Double]
        Me.Label77.Height = 0.1968504!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.07874016!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "text-align: left"
        Me.Label77.Text = "※欠品連絡・納期連絡は逆FAXにてお願い致します。"
        Me.Label77.Top = 0.5244095!
        Me.Label77.Width = 3.307087!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.3937008!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.622047!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: left"
        Me.Label78.Text = ""
        Me.Label78.Top = 0.07874016!
        Me.Label78.Width = 5.669291!
        '
        'Label79
        '
        Me.Label79.Height = 0.1968504!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.700788!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "text-align: left"
        Me.Label79.Text = "通信欄"
        Me.Label79.Top = 0.07874016!
        Me.Label79.Width = 0.7086611!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Height = 0.472441!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.07874012!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = ""
        Me.Label85.Text = ""
        Me.Label85.Top = 0.0!
        Me.Label85.Width = 3.464567!
        '
        'Label83
        '
        Me.Label83.Height = 0.1968504!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.3149602!
        Me.Label83.Name = "Label83"
        Me.Label83.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label83.Style = "text-align: left"
        Me.Label83.Text = "TEL："
        Me.Label83.Top = 0.2362198!
        Me.Label83.Width = 0.3937008!
        '
        'TenpoTel
        '
        Me.TenpoTel.Height = 0.1968504!
        Me.TenpoTel.Left = 0.708661!
        Me.TenpoTel.Name = "TenpoTel"
        Me.TenpoTel.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TenpoTel.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TenpoTel.Text = "000-000-0000"
        Me.TenpoTel.Top = 0.2362198!
        Me.TenpoTel.Width = 1.181102!
        '
        'Label84
        '
        Me.Label84.Height = 0.1968504!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 1.968504!
        Me.Label84.Name = "Label84"
        Me.Label84.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label84.Style = "text-align: left"
        Me.Label84.Text = "FAX："
        Me.Label84.Top = 0.2362205!
        Me.Label84.Width = 0.3937008!
        '
        'TenpoFax
        '
        Me.TenpoFax.Height = 0.1968504!
        Me.TenpoFax.Left = 2.362205!
        Me.TenpoFax.Name = "TenpoFax"
        Me.TenpoFax.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TenpoFax.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TenpoFax.Text = "000-000-0000"
        Me.TenpoFax.Top = 0.2362205!
        Me.TenpoFax.Width = 1.181102!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageCount}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 3.697917!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.SummaryGroup = "GroupHeader4"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.5520833!
        Me.ReportInfo1.Visible = False
        Me.ReportInfo1.Width = 1.0!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "SDate"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.3543307!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.622047!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: left"
        Me.Label12.Text = ""
        Me.Label12.Top = 4.768372E-07!
        Me.Label12.Width = 0.3149607!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.3543307!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.937008!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: left"
        Me.Label13.Text = ""
        Me.Label13.Top = 4.768372E-07!
        Me.Label13.Width = 3.464567!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3543307!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.401576!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: left"
        Me.Label14.Text = ""
        Me.Label14.Top = 4.768372E-07!
        Me.Label14.Width = 0.4724414!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.3543307!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.874014!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: left"
        Me.Label15.Text = ""
        Me.Label15.Top = 4.768372E-07!
        Me.Label15.Width = 0.6299207!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.3543307!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 8.503938!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: left"
        Me.Label16.Text = ""
        Me.Label16.Top = 4.768372E-07!
        Me.Label16.Width = 0.7873986!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.3543307!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.622047!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "text-align: left"
        Me.Label19.Text = ""
        Me.Label19.Top = 0.3543312!
        Me.Label19.Width = 0.3149607!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3543307!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.937008!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "text-align: left"
        Me.Label20.Text = ""
        Me.Label20.Top = 0.3543312!
        Me.Label20.Width = 3.464567!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3543307!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 7.401576!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "text-align: left"
        Me.Label21.Text = ""
        Me.Label21.Top = 0.3543312!
        Me.Label21.Width = 0.4724414!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.3543307!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 7.874014!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "text-align: left"
        Me.Label22.Text = ""
        Me.Label22.Top = 0.3543312!
        Me.Label22.Width = 0.6299207!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.3543307!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 8.503938!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "text-align: left"
        Me.Label23.Text = ""
        Me.Label23.Top = 0.3543312!
        Me.Label23.Width = 0.7873986!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.3543307!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.622047!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-align: left"
        Me.Label24.Text = ""
        Me.Label24.Top = 0.708662!
        Me.Label24.Width = 0.3149607!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.3543307!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.937008!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "text-align: left"
        Me.Label25.Text = ""
        Me.Label25.Top = 0.708662!
        Me.Label25.Width = 3.464567!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.3543307!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 7.401576!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-align: left"
        Me.Label26.Text = ""
        Me.Label26.Top = 0.708662!
        Me.Label26.Width = 0.4724414!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.3543307!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.874014!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "text-align: left"
        Me.Label27.Text = ""
        Me.Label27.Top = 0.708662!
        Me.Label27.Width = 0.6299207!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.3543307!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 8.503938!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "text-align: left"
        Me.Label28.Text = ""
        Me.Label28.Top = 0.708662!
        Me.Label28.Width = 0.7873986!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.3543307!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.622047!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "text-align: left"
        Me.Label29.Text = ""
        Me.Label29.Top = 1.062994!
        Me.Label29.Width = 0.3149607!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.3543307!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.937008!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "text-align: left"
        Me.Label30.Text = ""
        Me.Label30.Top = 1.062994!
        Me.Label30.Width = 3.464567!
        '
        'Label31
        '
        Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.3543307!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 7.401576!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "text-align: left"
        Me.Label31.Text = ""
        Me.Label31.Top = 1.062994!
        Me.Label31.Width = 0.4724414!
        '
        'Label32
        '
        Me.Label32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.3543307!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.874014!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "text-align: left"
        Me.Label32.Text = ""
        Me.Label32.Top = 1.062994!
        Me.Label32.Width = 0.6299207!
        '
        'Label33
        '
        Me.Label33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Height = 0.3543307!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 8.503938!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "text-align: left"
        Me.Label33.Text = ""
        Me.Label33.Top = 1.062994!
        Me.Label33.Width = 0.7873986!
        '
        'Label34
        '
        Me.Label34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.3543307!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.622047!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "text-align: left"
        Me.Label34.Text = ""
        Me.Label34.Top = 1.417323!
        Me.Label34.Width = 0.3149607!
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.3543307!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.937008!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: left"
        Me.Label35.Text = ""
        Me.Label35.Top = 1.417323!
        Me.Label35.Width = 3.464567!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.3543307!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 7.401576!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-align: left"
        Me.Label36.Text = ""
        Me.Label36.Top = 1.417323!
        Me.Label36.Width = 0.4724414!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.3543307!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 7.874014!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "text-align: left"
        Me.Label37.Text = ""
        Me.Label37.Top = 1.417323!
        Me.Label37.Width = 0.6299207!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.3543307!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 8.503938!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "text-align: left"
        Me.Label38.Text = ""
        Me.Label38.Top = 1.417323!
        Me.Label38.Width = 0.7873986!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.3543307!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.622047!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "text-align: left"
        Me.Label39.Text = ""
        Me.Label39.Top = 1.771654!
        Me.Label39.Width = 0.3149607!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.3543307!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 3.937008!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "text-align: left"
        Me.Label40.Text = ""
        Me.Label40.Top = 1.771654!
        Me.Label40.Width = 3.464567!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.3543307!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 7.401576!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "text-align: left"
        Me.Label41.Text = ""
        Me.Label41.Top = 1.771654!
        Me.Label41.Width = 0.4724414!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.3543307!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 7.874014!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "text-align: left"
        Me.Label42.Text = ""
        Me.Label42.Top = 1.771654!
        Me.Label42.Width = 0.6299207!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.3543307!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 8.503938!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "text-align: left"
        Me.Label43.Text = ""
        Me.Label43.Top = 1.771654!
        Me.Label43.Width = 0.7873986!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.3543307!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.622047!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-align: left"
        Me.Label44.Text = ""
        Me.Label44.Top = 2.125984!
        Me.Label44.Width = 0.3149607!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.3543307!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.937008!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "text-align: left"
        Me.Label45.Text = ""
        Me.Label45.Top = 2.125984!
        Me.Label45.Width = 3.464567!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.3543307!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 7.401576!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "text-align: left"
        Me.Label46.Text = ""
        Me.Label46.Top = 2.125984!
        Me.Label46.Width = 0.4724414!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.3543307!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 7.874014!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "text-align: left"
        Me.Label47.Text = ""
        Me.Label47.Top = 2.125984!
        Me.Label47.Width = 0.6299207!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.3543307!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 8.503938!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "text-align: left"
        Me.Label48.Text = ""
        Me.Label48.Top = 2.125984!
        Me.Label48.Width = 0.7873986!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.3543307!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.622047!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "text-align: left"
        Me.Label49.Text = ""
        Me.Label49.Top = 2.480315!
        Me.Label49.Width = 0.3149607!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.3543307!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.937008!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "text-align: left"
        Me.Label50.Text = ""
        Me.Label50.Top = 2.480315!
        Me.Label50.Width = 3.464567!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.3543307!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 7.401576!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: left"
        Me.Label51.Text = ""
        Me.Label51.Top = 2.480315!
        Me.Label51.Width = 0.4724414!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.3543307!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 7.874014!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: left"
        Me.Label52.Text = ""
        Me.Label52.Top = 2.480315!
        Me.Label52.Width = 0.6299207!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.3543307!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 8.503938!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "text-align: left"
        Me.Label53.Text = ""
        Me.Label53.Top = 2.480315!
        Me.Label53.Width = 0.7873986!
        '
        'Label54
        '
        Me.Label54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.3543307!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.622047!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: left"
        Me.Label54.Text = ""
        Me.Label54.Top = 2.834646!
        Me.Label54.Width = 0.3149607!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.3543307!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 3.937008!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "text-align: left"
        Me.Label55.Text = ""
        Me.Label55.Top = 2.834646!
        Me.Label55.Width = 3.464567!
        '
        'Label56
        '
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.3543307!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.401576!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "text-align: left"
        Me.Label56.Text = ""
        Me.Label56.Top = 2.834646!
        Me.Label56.Width = 0.4724414!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.3543307!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 7.874014!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-align: left"
        Me.Label57.Text = ""
        Me.Label57.Top = 2.834646!
        Me.Label57.Width = 0.6299207!
        '
        'Label58
        '
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.3543307!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 8.503938!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: left"
        Me.Label58.Text = ""
        Me.Label58.Top = 2.834646!
        Me.Label58.Width = 0.7873986!
        '
        'Label59
        '
        Me.Label59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Height = 0.3543307!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 3.622047!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "text-align: left"
        Me.Label59.Text = ""
        Me.Label59.Top = 3.188977!
        Me.Label59.Width = 0.3149607!
        '
        'Label60
        '
        Me.Label60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Height = 0.3543307!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 3.937008!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "text-align: left"
        Me.Label60.Text = ""
        Me.Label60.Top = 3.188977!
        Me.Label60.Width = 3.464567!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.3543307!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 7.401576!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "text-align: left"
        Me.Label61.Text = ""
        Me.Label61.Top = 3.188977!
        Me.Label61.Width = 0.4724414!
        '
        'Label62
        '
        Me.Label62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.3543307!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 7.874014!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "text-align: left"
        Me.Label62.Text = ""
        Me.Label62.Top = 3.188977!
        Me.Label62.Width = 0.6299207!
        '
        'Label63
        '
        Me.Label63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Height = 0.3543307!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 8.503938!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: left"
        Me.Label63.Text = ""
        Me.Label63.Top = 3.188977!
        Me.Label63.Width = 0.7873986!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 1.023622!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.07874018!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = ""
        Me.Label73.Text = ""
        Me.Label73.Top = 4.768372E-07!
        Me.Label73.Width = 3.464567!
        '
        'Label74
        '
        Me.Label74.Height = 0.1968504!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.07874018!
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label74.Style = "text-align: left"
        Me.Label74.Text = "ご住所"
        Me.Label74.Top = 1.192093E-07!
        Me.Label74.Width = 0.472441!
        '
        'Label75
        '
        Me.Label75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.1968504!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.7874016!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-align: center"
        Me.Label75.Text = "〒"
        Me.Label75.Top = 0.07874063!
        Me.Label75.Width = 0.1574804!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.DataField = "NohinKyakuZipCd"
        Me.TextBox12.Height = 0.1968504!
        Me.TextBox12.Left = 0.944882!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox12.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox12.Text = "000-0000"
        Me.TextBox12.Top = 0.07874063!
        Me.TextBox12.Width = 1.102362!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "NohinKyakuAddr"
        Me.TextBox14.Height = 0.472441!
        Me.TextBox14.Left = 0.07874017!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox14.Style = "text-align: left; vertical-align: top; white-space: inherit; ddo-wrap-mode: inh" &
    "erit"
        Me.TextBox14.Text = "123456789012345678901234567890123456789012345678901234567890" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12345678901234567890"
        Me.TextBox14.Top = 0.3937013!
        Me.TextBox14.Width = 3.464567!
        '
        'Label76
        '
        Me.Label76.Height = 0.1968504!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.07874018!
        Me.Label76.Name = "Label76"
        Me.Label76.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label76.Style = "text-align: left"
        Me.Label76.Text = "送り主"
        Me.Label76.Top = 1.299214!
        Me.Label76.Width = 0.5511811!
        '
        'Line1
        '
        Me.Line1.Height = 0.21181!
        Me.Line1.Left = 0.944882!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.048033!
        Me.Line1.Width = 0.787402!
        Me.Line1.X1 = 0.944882!
        Me.Line1.X2 = 1.732284!
        Me.Line1.Y1 = 1.259843!
        Me.Line1.Y2 = 1.048033!
        '
        'Line2
        '
        Me.Line2.Height = 0.21181!
        Me.Line2.Left = 1.732284!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.048033!
        Me.Line2.Width = 0.7665352!
        Me.Line2.X1 = 1.732284!
        Me.Line2.X2 = 2.498819!
        Me.Line2.Y1 = 1.048033!
        Me.Line2.Y2 = 1.259843!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 2.204725!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.259843!
        Me.Line3.Width = 0.2940941!
        Me.Line3.X1 = 2.204725!
        Me.Line3.X2 = 2.498819!
        Me.Line3.Y1 = 1.259843!
        Me.Line3.Y2 = 1.259843!
        '
        'Label80
        '
        Me.Label80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.1574804!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.259843!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: left"
        Me.Label80.Text = ""
        Me.Label80.Top = 1.259843!
        Me.Label80.Width = 0.9448819!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.9657478!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.259843!
        Me.Line4.Width = 0.2940943!
        Me.Line4.X1 = 0.9657478!
        Me.Line4.X2 = 1.259842!
        Me.Line4.Y1 = 1.259843!
        Me.Line4.Y2 = 1.259843!
        '
        'Label81
        '
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 1.259842!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.07874018!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = ""
        Me.Label81.Text = ""
        Me.Label81.Top = 1.496063!
        Me.Label81.Width = 3.464567!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1968504!
        Me.CheckBox1.Left = 0.1574804!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 1.653544!
        Me.CheckBox1.Width = 0.1574803!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "IraiKyakuAddr"
        Me.TextBox17.Height = 0.472441!
        Me.TextBox17.Left = 0.3149607!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox17.Style = "text-align: left; vertical-align: top; white-space: inherit; ddo-wrap-mode: inh" &
    "erit"
        Me.TextBox17.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.TextBox17.Top = 1.968504!
        Me.TextBox17.Width = 3.228347!
        '
        'IraiKyakuName
        '
        Me.IraiKyakuName.DataField = "IraiKyakuName"
        Me.IraiKyakuName.Height = 0.1968504!
        Me.IraiKyakuName.Left = 0.3149607!
        Me.IraiKyakuName.Name = "IraiKyakuName"
        Me.IraiKyakuName.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.IraiKyakuName.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.IraiKyakuName.Text = "テスト商会 様"
        Me.IraiKyakuName.Top = 1.574803!
        Me.IraiKyakuName.Width = 3.228347!
        '
        'Label82
        '
        Me.Label82.Height = 0.1968504!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.3149604!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "text-align: left"
        Me.Label82.Text = "〒"
        Me.Label82.Top = 1.771654!
        Me.Label82.Width = 0.1574805!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "IraiKyakuZipCd"
        Me.TextBox21.Height = 0.1968504!
        Me.TextBox21.Left = 0.472441!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox21.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox21.Text = "000-0000"
        Me.TextBox21.Top = 1.771654!
        Me.TextBox21.Width = 1.102362!
        '
        'Label86
        '
        Me.Label86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.7874014!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 0.07874016!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = ""
        Me.Label86.Text = ""
        Me.Label86.Top = 2.755907!
        Me.Label86.Width = 3.464567!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1968504!
        Me.CheckBox2.Left = 0.1574803!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 2.913387!
        Me.CheckBox2.Width = 0.1574803!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.DataField = "TenpoAddr"
        Me.TextBox24.Height = 0.3149605!
        Me.TextBox24.Left = 0.3149607!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox24.Style = "text-align: left; vertical-align: top; white-space: inherit; ddo-wrap-mode: inh" &
    "erit"
        Me.TextBox24.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.TextBox24.Top = 3.228348!
        Me.TextBox24.Width = 3.228346!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "TenpoName"
        Me.TextBox25.Height = 0.1968504!
        Me.TextBox25.Left = 0.3149606!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox25.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox25.Text = "テスト商会 様"
        Me.TextBox25.Top = 2.834646!
        Me.TextBox25.Width = 3.228346!
        '
        'Label87
        '
        Me.Label87.Height = 0.1968504!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.3149604!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "text-align: left"
        Me.Label87.Text = "〒"
        Me.Label87.Top = 3.031497!
        Me.Label87.Width = 0.1574806!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "TenpoZipCd"
        Me.TextBox26.Height = 0.1968504!
        Me.TextBox26.Left = 0.472441!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox26.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox26.Text = "000-0000"
        Me.TextBox26.Top = 3.031497!
        Me.TextBox26.Width = 1.102362!
        '
        'Label88
        '
        Me.Label88.Height = 0.1968504!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 1.968504!
        Me.Label88.Name = "Label88"
        Me.Label88.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.Label88.Style = "text-align: left"
        Me.Label88.Text = "TEL："
        Me.Label88.Top = 2.519686!
        Me.Label88.Width = 0.3937008!
        '
        'TextBox27
        '
        Me.TextBox27.DataField = "IraiKyakuTel"
        Me.TextBox27.Height = 0.1968504!
        Me.TextBox27.Left = 2.362205!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox27.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox27.Text = "000-000-0000"
        Me.TextBox27.Top = 2.519686!
        Me.TextBox27.Width = 1.181102!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label89
        '
        Me.Label89.Height = 0.3149607!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 3.700788!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "text-align: left"
        Me.Label89.Text = "【着日指定】"
        Me.Label89.Top = 1.417323!
        Me.Label89.Width = 0.8661417!
        '
        'TextBox28
        '
        Me.TextBox28.DataField = "NokiEraName"
        Me.TextBox28.Height = 0.3149607!
        Me.TextBox28.Left = 4.566929!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox28.Text = "平成"
        Me.TextBox28.Top = 1.417323!
        Me.TextBox28.Visible = False
        Me.TextBox28.Width = 0.3937007!
        '
        'TextBox29
        '
        Me.TextBox29.DataField = "NokiYY"
        Me.TextBox29.Height = 0.3149607!
        Me.TextBox29.Left = 4.96063!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox29.Text = "30"
        Me.TextBox29.Top = 1.417323!
        Me.TextBox29.Width = 0.3937007!
        '
        'Label90
        '
        Me.Label90.Height = 0.3149607!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.354331!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: center"
        Me.Label90.Text = "年"
        Me.Label90.Top = 1.417323!
        Me.Label90.Width = 0.2362206!
        '
        'Label91
        '
        Me.Label91.Height = 0.3149607!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 5.984252!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "text-align: center"
        Me.Label91.Text = "月"
        Me.Label91.Top = 1.417323!
        Me.Label91.Width = 0.2362203!
        '
        'Label92
        '
        Me.Label92.Height = 0.3149607!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 6.614174!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: center"
        Me.Label92.Text = "日"
        Me.Label92.Top = 1.417323!
        Me.Label92.Width = 0.2362206!
        '
        'TextBox30
        '
        Me.TextBox30.DataField = "NokiMM"
        Me.TextBox30.Height = 0.3149607!
        Me.TextBox30.Left = 5.590551!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox30.Text = "30"
        Me.TextBox30.Top = 1.417323!
        Me.TextBox30.Width = 0.3937007!
        '
        'TextBox31
        '
        Me.TextBox31.DataField = "NokiDD"
        Me.TextBox31.Height = 0.3149607!
        Me.TextBox31.Left = 6.220472!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox31.Text = "30"
        Me.TextBox31.Top = 1.417323!
        Me.TextBox31.Width = 0.3937007!
        '
        'TextBox32
        '
        Me.TextBox32.DataField = "NokiSitei"
        Me.TextBox32.Height = 0.3149607!
        Me.TextBox32.Left = 7.007874!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox32.Text = "指定"
        Me.TextBox32.Top = 1.417323!
        Me.TextBox32.Width = 1.889764!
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
        Me.GroupHeader3.DataField = "Siire"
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
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.Picture1, Me.Label3, Me.Label4, Me.Label5, Me.Label11, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label17, Me.Label18, Me.Label64, Me.TextBox5, Me.TextBox6, Me.Label65, Me.Label66, Me.Label67, Me.TextBox7, Me.TextBox8, Me.Label68, Me.TextBox9, Me.Label69, Me.Label70, Me.Label71, Me.NohinKyakuName, Me.Label72, Me.TextBox11, Me.Label89, Me.TextBox28, Me.TextBox29, Me.Label90, Me.Label91, Me.Label92, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.HeadTenpoTel, Me.HeadTenpoFax})
        Me.GroupHeader4.DataField = "=PlaceDenp + ""-"" + NokiDate + ""-"" + NokiTime"
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader4.Height = 2.047245!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader4.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'HeadTenpoTel
        '
        Me.HeadTenpoTel.DataField = "TenpoTel"
        Me.HeadTenpoTel.Height = 0.1968504!
        Me.HeadTenpoTel.Left = 0.07874012!
        Me.HeadTenpoTel.Name = "HeadTenpoTel"
        Me.HeadTenpoTel.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.HeadTenpoTel.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.HeadTenpoTel.Text = "000-000-0000"
        Me.HeadTenpoTel.Top = 0.472441!
        Me.HeadTenpoTel.Visible = False
        Me.HeadTenpoTel.Width = 0.6299214!
        '
        'HeadTenpoFax
        '
        Me.HeadTenpoFax.DataField = "TenpoFax"
        Me.HeadTenpoFax.Height = 0.1968504!
        Me.HeadTenpoFax.Left = 0.7086616!
        Me.HeadTenpoFax.Name = "HeadTenpoFax"
        Me.HeadTenpoFax.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.HeadTenpoFax.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.HeadTenpoFax.Text = "000-000-0000"
        Me.HeadTenpoFax.Top = 0.472441!
        Me.HeadTenpoFax.Visible = False
        Me.HeadTenpoFax.Width = 0.6299212!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.CanGrow = False
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label73, Me.Label74, Me.Label75, Me.TextBox12, Me.TextBox14, Me.Label76, Me.Line1, Me.Line2, Me.Line3, Me.Label80, Me.Line4, Me.Label81, Me.CheckBox1, Me.TextBox17, Me.IraiKyakuName, Me.Label82, Me.TextBox21, Me.Label86, Me.CheckBox2, Me.TextBox24, Me.TextBox25, Me.Label87, Me.TextBox26, Me.Label88, Me.TextBox27})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader5.Height = 3.543308!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        Me.GroupHeader5.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        Me.GroupHeader5.UnderlayNext = True
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'ReportDirectOrderSlip
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 9.84252!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.B5
        Me.PageSettings.PaperWidth = 6.929134!
        Me.PrintWidth = 9.330709!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" &
            "ack; font-family: ""ＭＳ ゴシック""; ddo-char-set: 186; vertical-align: middle", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""ＭＳ ゴシック""; ddo-char-set: 186", "He" &
            "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""ＭＳ ゴシック""; ddo-c" &
            "har-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NohinKyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenpoTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenpoFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IraiKyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTenpoTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTenpoFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
