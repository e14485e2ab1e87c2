Partial Public Class ReportDeliverySlip
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'Visual Basic Designer を使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportDeliverySlip))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KyakuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.KyakuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Urkin = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Urkei = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MeisaiKubn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ExcludingTax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubtotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Fare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TotalMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.HeadTotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadExcludingTax = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadSubtotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadFare = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadTotalMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Tenpo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.HeadKmfTaxKubn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo4 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyakuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Urkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Urkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeisaiKubn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcludingTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubtotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadExcludingTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadSubtotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadFare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadTotalMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tenpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadKmfTaxKubn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Picture1
        '
        Me.Picture1.Height = 1.023622!
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 4.173229!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.Center
        Me.Picture1.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.Picture1.Top = 0.5511811!
        Me.Picture1.Width = 3.307087!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.ClassName = "Heading1"
        Me.Label1.Height = 0.3149607!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.834646!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 10, 0)
        Me.Label1.Style = "background-color: LightGrey; font-size: 15.75pt; font-weight: bold; text-align: " &
    "justify; text-justify: distribute-all-lines; vertical-align: middle"
        Me.Label1.Text = "納品書"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.811023!
        '
        'Label2
        '
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.07874016!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold"
        Me.Label2.Text = "お客様ｺｰﾄﾞ"
        Me.Label2.Top = 0.07874016!
        Me.Label2.Width = 0.7874016!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Kyaku"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.8661418!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "text-align: right"
        Me.TextBox1.Text = "0123456789"
        Me.TextBox1.Top = 0.07874016!
        Me.TextBox1.Width = 0.7874016!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ZipCd"
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 0.3937008!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "text-align: left"
        Me.TextBox2.Text = "000-0000"
        Me.TextBox2.Top = 0.3937008!
        Me.TextBox2.Width = 0.9448819!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "Denp"
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 6.614174!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.Text = "01234567"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.629921!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.2362205!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: normal"
        Me.Label3.Text = "〒"
        Me.Label3.Top = 0.3937008!
        Me.Label3.Width = 0.1574803!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "Addr"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 0.2362205!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "text-align: left"
        Me.TextBox4.Text = "サンプル市サンプル区1丁目1-1"
        Me.TextBox4.Top = 0.5905512!
        Me.TextBox4.Width = 3.543307!
        '
        'KyakuName
        '
        Me.KyakuName.DataField = "KyakuName"
        Me.KyakuName.Height = 0.1968504!
        Me.KyakuName.Left = 0.2362205!
        Me.KyakuName.Name = "KyakuName"
        Me.KyakuName.Style = "text-align: left"
        Me.KyakuName.Text = "サンプル商店  様"
        Me.KyakuName.Top = 0.944882!
        Me.KyakuName.Width = 3.543307!
        '
        'Label4
        '
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.3149607!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: normal"
        Me.Label4.Text = "Tel ："
        Me.Label4.Top = 1.574803!
        Me.Label4.Width = 0.4724412!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Tel"
        Me.TextBox6.Height = 0.1968504!
        Me.TextBox6.Left = 0.7874016!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: left"
        Me.TextBox6.Text = "000-000-0000"
        Me.TextBox6.Top = 1.574803!
        Me.TextBox6.Width = 1.023622!
        '
        'Label5
        '
        Me.Label5.Height = 0.1968504!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.590551!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: normal"
        Me.Label5.Text = "No. ："
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.4724412!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "SDate"
        Me.TextBox7.Height = 0.1968504!
        Me.TextBox7.Left = 6.299213!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "text-align: right"
        Me.TextBox7.Text = "2017年05月16日"
        Me.TextBox7.Top = 0.1968504!
        Me.TextBox7.Width = 1.181103!
        '
        'Label6
        '
        Me.Label6.Height = 0.1968504!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.834646!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-weight: bold"
        Me.Label6.Text = "区分 ："
        Me.Label6.Top = 1.574803!
        Me.Label6.Width = 0.5511811!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "Kubn"
        Me.TextBox8.Height = 0.1968504!
        Me.TextBox8.Left = 3.385827!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: left"
        Me.TextBox8.Text = "0：直送"
        Me.TextBox8.Top = 1.574803!
        Me.TextBox8.Width = 1.102362!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.716536!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold"
        Me.Label7.Text = "担当 ："
        Me.Label7.Top = 1.574803!
        Me.Label7.Width = 0.5511808!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "TantoName"
        Me.TextBox9.Height = 0.1968504!
        Me.TextBox9.Left = 5.267717!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: left"
        Me.TextBox9.Text = "あい　うえお"
        Me.TextBox9.Top = 1.574803!
        Me.TextBox9.Width = 0.9688979!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.ClassName = "TableHeader"
        Me.Label17.Height = 0.2362205!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.771654!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label17.Text = "金額"
        Me.Label17.Top = 1.889764!
        Me.Label17.Width = 0.7086616!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.ClassName = "TableHeader"
        Me.Label16.Height = 0.2362205!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.062993!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label16.Text = "単価"
        Me.Label16.Top = 1.889764!
        Me.Label16.Width = 0.7086611!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.ClassName = "TableHeader"
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.669292!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label15.Text = "単位"
        Me.Label15.Top = 1.889764!
        Me.Label15.Width = 0.3937011!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.ClassName = "TableHeader"
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.96063!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label14.Text = "数量"
        Me.Label14.Top = 1.889764!
        Me.Label14.Width = 0.7086614!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.ClassName = "TableHeader"
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.251969!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label13.Text = "定価"
        Me.Label13.Top = 1.889764!
        Me.Label13.Width = 0.7086614!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.ClassName = "TableHeader"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.543307!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label12.Text = "色"
        Me.Label12.Top = 1.889764!
        Me.Label12.Width = 0.7047243!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.ClassName = "TableHeader"
        Me.Label11.Height = 0.2362205!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.102362!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label11.Text = "品名"
        Me.Label11.Top = 1.889764!
        Me.Label11.Width = 2.440945!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.ClassName = "TableHeader"
        Me.Label10.Height = 0.2362205!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.07874016!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: LightGrey; vertical-align: middle"
        Me.Label10.Text = "メーカー品番"
        Me.Label10.Top = 1.889764!
        Me.Label10.Width = 1.023622!
        '
        'KyakuName2
        '
        Me.KyakuName2.DataField = "KyakuName2"
        Me.KyakuName2.Height = 0.1968504!
        Me.KyakuName2.Left = 0.2362205!
        Me.KyakuName2.Name = "KyakuName2"
        Me.KyakuName2.Style = "text-align: left"
        Me.KyakuName2.Text = Nothing
        Me.KyakuName2.Top = 1.141732!
        Me.KyakuName2.Width = 3.543307!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Tenpo"
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 6.062993!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox5.Text = "12345"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.3937006!
        '
        'Label8
        '
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.456693!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: normal; text-align: center"
        Me.Label8.Text = "-"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.1574803!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "Tender"
        Me.TextBox23.Height = 0.1968504!
        Me.TextBox23.Left = 7.244095!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: center; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox23.Text = "(G)"
        Me.TextBox23.Top = 0.0!
        Me.TextBox23.Width = 0.2362208!
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.Urkin, Me.Urkei, Me.MeisaiKubn})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'TextBox10
        '
        Me.TextBox10.ClassName = "TableRow"
        Me.TextBox10.DataField = "Hinban"
        Me.TextBox10.Height = 0.2362205!
        Me.TextBox10.Left = 0.07874016!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox10.Style = "vertical-align: middle; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox10.Text = "123456789012345"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 1.023622!
        '
        'TextBox11
        '
        Me.TextBox11.ClassName = "TableRow"
        Me.TextBox11.DataField = "SyohnNm"
        Me.TextBox11.Height = 0.2362205!
        Me.TextBox11.Left = 1.102362!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox11.Style = "vertical-align: middle; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox11.Text = "1234567890123456789012345678901234567890"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 2.440945!
        '
        'TextBox12
        '
        Me.TextBox12.ClassName = "TableRow"
        Me.TextBox12.DataField = "Color"
        Me.TextBox12.Height = 0.2362205!
        Me.TextBox12.Left = 3.543307!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox12.Style = "vertical-align: middle; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox12.Text = "1234567890"
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.7047243!
        '
        'TextBox13
        '
        Me.TextBox13.ClassName = "TableRow"
        Me.TextBox13.DataField = "Teika"
        Me.TextBox13.Height = 0.2362205!
        Me.TextBox13.Left = 4.251969!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox13.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.TextBox13.Text = "1,234,567"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.7086614!
        '
        'TextBox14
        '
        Me.TextBox14.ClassName = "TableRow"
        Me.TextBox14.DataField = "Kosu"
        Me.TextBox14.Height = 0.2362205!
        Me.TextBox14.Left = 4.96063!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TextBox14.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.TextBox14.Text = "1,234,567"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.7086614!
        '
        'TextBox15
        '
        Me.TextBox15.ClassName = "TableRow"
        Me.TextBox15.DataField = "TaniName"
        Me.TextBox15.Height = 0.2362205!
        Me.TextBox15.Left = 5.669292!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 0, 0)
        Me.TextBox15.Style = "vertical-align: middle; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox15.Text = "箱"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.3937011!
        '
        'Urkin
        '
        Me.Urkin.ClassName = "TableRow"
        Me.Urkin.DataField = "Urkin"
        Me.Urkin.Height = 0.2362205!
        Me.Urkin.Left = 6.062993!
        Me.Urkin.Name = "Urkin"
        Me.Urkin.OutputFormat = resources.GetString("Urkin.OutputFormat")
        Me.Urkin.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Urkin.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Urkin.Text = "1,234,567"
        Me.Urkin.Top = 0.0!
        Me.Urkin.Width = 0.7086611!
        '
        'Urkei
        '
        Me.Urkei.ClassName = "TableRow"
        Me.Urkei.DataField = "Urkei"
        Me.Urkei.Height = 0.2362205!
        Me.Urkei.Left = 6.771654!
        Me.Urkei.Name = "Urkei"
        Me.Urkei.OutputFormat = resources.GetString("Urkei.OutputFormat")
        Me.Urkei.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Urkei.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Urkei.Text = "1,234,567"
        Me.Urkei.Top = 0.0!
        Me.Urkei.Width = 0.7086616!
        '
        'MeisaiKubn
        '
        Me.MeisaiKubn.DataField = "MeisaiKubn"
        Me.MeisaiKubn.Height = 0.1979167!
        Me.MeisaiKubn.HyperLink = Nothing
        Me.MeisaiKubn.Left = 7.106693!
        Me.MeisaiKubn.Name = "MeisaiKubn"
        Me.MeisaiKubn.Style = ""
        Me.MeisaiKubn.Text = "Label106"
        Me.MeisaiKubn.Top = 0.0!
        Me.MeisaiKubn.Visible = False
        Me.MeisaiKubn.Width = 0.4584813!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label105, Me.Label104, Me.Label103, Me.Label9, Me.TotalAmount, Me.Label22, Me.ExcludingTax, Me.Label21, Me.SubtotalAmount, Me.Label20, Me.Fare, Me.Label19, Me.TotalMemo, Me.Label18, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter.Height = 0.5511812!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label105
        '
        Me.Label105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.ClassName = "TableHeader"
        Me.Label105.Height = 0.3937008!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 6.535433!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "vertical-align: middle"
        Me.Label105.Text = ""
        Me.Label105.Top = 0.0!
        Me.Label105.Width = 0.9448823!
        '
        'Label104
        '
        Me.Label104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.ClassName = "TableHeader"
        Me.Label104.Height = 0.3937008!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 5.354331!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "vertical-align: middle"
        Me.Label104.Text = ""
        Me.Label104.Top = 0.0!
        Me.Label104.Width = 0.9448823!
        '
        'Label103
        '
        Me.Label103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.ClassName = "TableHeader"
        Me.Label103.Height = 0.3937008!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 4.173228!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "vertical-align: middle"
        Me.Label103.Text = ""
        Me.Label103.Top = 0.0!
        Me.Label103.Width = 0.9448823!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.ClassName = "TableHeader"
        Me.Label9.Height = 0.3937008!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.992126!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "vertical-align: middle"
        Me.Label9.Text = ""
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.9448823!
        '
        'TotalAmount
        '
        Me.TotalAmount.Height = 0.3937008!
        Me.TotalAmount.Left = 6.535433!
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.TotalAmount.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.TotalAmount.Text = "1,234,567"
        Me.TotalAmount.Top = 0.0!
        Me.TotalAmount.Width = 0.9448824!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.ClassName = "TableHeader"
        Me.Label22.Height = 0.3937008!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.299213!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "vertical-align: middle"
        Me.Label22.Text = "総" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        Me.Label22.Top = 0.0!
        Me.Label22.Width = 0.2362205!
        '
        'ExcludingTax
        '
        Me.ExcludingTax.Height = 0.3937008!
        Me.ExcludingTax.Left = 5.354331!
        Me.ExcludingTax.Name = "ExcludingTax"
        Me.ExcludingTax.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.ExcludingTax.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.ExcludingTax.Text = "1,234,567"
        Me.ExcludingTax.Top = 0.0!
        Me.ExcludingTax.Width = 0.9448824!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.ClassName = "TableHeader"
        Me.Label21.Height = 0.3937008!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.118111!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "vertical-align: middle"
        Me.Label21.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        Me.Label21.Top = 0.0!
        Me.Label21.Width = 0.2362205!
        '
        'SubtotalAmount
        '
        Me.SubtotalAmount.Height = 0.3937008!
        Me.SubtotalAmount.Left = 4.173228!
        Me.SubtotalAmount.Name = "SubtotalAmount"
        Me.SubtotalAmount.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.SubtotalAmount.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.SubtotalAmount.Text = "1,234,567"
        Me.SubtotalAmount.Top = 0.0!
        Me.SubtotalAmount.Width = 0.9448824!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.ClassName = "TableHeader"
        Me.Label20.Height = 0.3937008!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.937008!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "vertical-align: middle"
        Me.Label20.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "抜"
        Me.Label20.Top = 0.0!
        Me.Label20.Width = 0.2362205!
        '
        'Fare
        '
        Me.Fare.Height = 0.3937008!
        Me.Fare.Left = 2.992126!
        Me.Fare.Name = "Fare"
        Me.Fare.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.Fare.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.Fare.Text = "1,234,567"
        Me.Fare.Top = 0.0!
        Me.Fare.Width = 0.9448824!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.ClassName = "TableHeader"
        Me.Label19.Height = 0.3937008!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.755906!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "vertical-align: middle"
        Me.Label19.Text = "運" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "賃"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 0.2362205!
        '
        'TotalMemo
        '
        Me.TotalMemo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TotalMemo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TotalMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TotalMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TotalMemo.Height = 0.3937008!
        Me.TotalMemo.Left = 0.3149607!
        Me.TotalMemo.Name = "TotalMemo"
        Me.TotalMemo.Style = "text-align: left; vertical-align: middle"
        Me.TotalMemo.Top = 0.0!
        Me.TotalMemo.Width = 2.440945!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.ClassName = "TableHeader"
        Me.Label18.Height = 0.3937008!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.07874016!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "vertical-align: middle"
        Me.Label18.Text = "摘" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要"
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 0.2362205!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{PageCount}"
        Me.ReportInfo1.Height = 0.1574804!
        Me.ReportInfo1.Left = 0.944882!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.SummaryGroup = "GroupHeader4"
        Me.ReportInfo1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo1.Top = 0.3937008!
        Me.ReportInfo1.Visible = False
        Me.ReportInfo1.Width = 0.7874016!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "{PageNumber}"
        Me.ReportInfo2.Height = 0.1574804!
        Me.ReportInfo2.Left = 1.811024!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = ""
        Me.ReportInfo2.SummaryGroup = "GroupHeader4"
        Me.ReportInfo2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo2.Top = 0.3937007!
        Me.ReportInfo2.Visible = False
        Me.ReportInfo2.Width = 0.7874014!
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
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Picture1, Me.Label1, Me.Label2, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.Label3, Me.TextBox4, Me.KyakuName, Me.Label4, Me.TextBox6, Me.Label5, Me.TextBox7, Me.Label6, Me.TextBox8, Me.Label7, Me.TextBox9, Me.Label17, Me.Label16, Me.Label15, Me.Label14, Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.KyakuName2, Me.TextBox5, Me.Label8, Me.TextBox23, Me.HeadTotalAmount, Me.HeadExcludingTax, Me.HeadSubtotalAmount, Me.HeadFare, Me.HeadTotalMemo, Me.Tenpo, Me.HeadKmfTaxKubn, Me.Label106, Me.TextBox16, Me.ReportInfo3, Me.ReportInfo4})
        Me.GroupHeader4.DataField = "Denp"
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader4.Height = 2.125984!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader4.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'HeadTotalAmount
        '
        Me.HeadTotalAmount.DataField = "TotalAmount"
        Me.HeadTotalAmount.Height = 0.1574803!
        Me.HeadTotalAmount.Left = 2.440945!
        Me.HeadTotalAmount.Name = "HeadTotalAmount"
        Me.HeadTotalAmount.OutputFormat = resources.GetString("HeadTotalAmount.OutputFormat")
        Me.HeadTotalAmount.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.HeadTotalAmount.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.HeadTotalAmount.Text = "1,234,567"
        Me.HeadTotalAmount.Top = 1.338583!
        Me.HeadTotalAmount.Visible = False
        Me.HeadTotalAmount.Width = 0.5511811!
        '
        'HeadExcludingTax
        '
        Me.HeadExcludingTax.DataField = "ExcludingTax"
        Me.HeadExcludingTax.Height = 0.1574803!
        Me.HeadExcludingTax.Left = 1.889764!
        Me.HeadExcludingTax.Name = "HeadExcludingTax"
        Me.HeadExcludingTax.OutputFormat = resources.GetString("HeadExcludingTax.OutputFormat")
        Me.HeadExcludingTax.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.HeadExcludingTax.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.HeadExcludingTax.Text = "1,234,567"
        Me.HeadExcludingTax.Top = 1.338583!
        Me.HeadExcludingTax.Visible = False
        Me.HeadExcludingTax.Width = 0.5511811!
        '
        'HeadSubtotalAmount
        '
        Me.HeadSubtotalAmount.DataField = "SubtotalAmount"
        Me.HeadSubtotalAmount.Height = 0.1574803!
        Me.HeadSubtotalAmount.Left = 1.338583!
        Me.HeadSubtotalAmount.Name = "HeadSubtotalAmount"
        Me.HeadSubtotalAmount.OutputFormat = resources.GetString("HeadSubtotalAmount.OutputFormat")
        Me.HeadSubtotalAmount.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.HeadSubtotalAmount.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.HeadSubtotalAmount.Text = "1,234,567"
        Me.HeadSubtotalAmount.Top = 1.338583!
        Me.HeadSubtotalAmount.Visible = False
        Me.HeadSubtotalAmount.Width = 0.5511811!
        '
        'HeadFare
        '
        Me.HeadFare.DataField = "Fare"
        Me.HeadFare.Height = 0.1574803!
        Me.HeadFare.Left = 0.7874016!
        Me.HeadFare.Name = "HeadFare"
        Me.HeadFare.OutputFormat = resources.GetString("HeadFare.OutputFormat")
        Me.HeadFare.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.HeadFare.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.HeadFare.Text = "1,234,567"
        Me.HeadFare.Top = 1.338583!
        Me.HeadFare.Visible = False
        Me.HeadFare.Width = 0.5511811!
        '
        'HeadTotalMemo
        '
        Me.HeadTotalMemo.DataField = "TotalMemo"
        Me.HeadTotalMemo.Height = 0.1574803!
        Me.HeadTotalMemo.Left = 0.2362205!
        Me.HeadTotalMemo.Name = "HeadTotalMemo"
        Me.HeadTotalMemo.Style = "text-align: left; vertical-align: middle"
        Me.HeadTotalMemo.Text = Nothing
        Me.HeadTotalMemo.Top = 1.338583!
        Me.HeadTotalMemo.Visible = False
        Me.HeadTotalMemo.Width = 0.5511811!
        '
        'Tenpo
        '
        Me.Tenpo.DataField = "Tenpo"
        Me.Tenpo.Height = 0.3149607!
        Me.Tenpo.Left = 3.779528!
        Me.Tenpo.Name = "Tenpo"
        Me.Tenpo.OutputFormat = resources.GetString("Tenpo.OutputFormat")
        Me.Tenpo.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Tenpo.Text = Nothing
        Me.Tenpo.Top = 1.259843!
        Me.Tenpo.Visible = False
        Me.Tenpo.Width = 0.3937007!
        '
        'HeadKmfTaxKubn
        '
        Me.HeadKmfTaxKubn.DataField = "KmfTaxKubn"
        Me.HeadKmfTaxKubn.Height = 0.1574803!
        Me.HeadKmfTaxKubn.Left = 2.992126!
        Me.HeadKmfTaxKubn.Name = "HeadKmfTaxKubn"
        Me.HeadKmfTaxKubn.OutputFormat = resources.GetString("HeadKmfTaxKubn.OutputFormat")
        Me.HeadKmfTaxKubn.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.HeadKmfTaxKubn.Style = "text-align: right; vertical-align: middle; white-space: nowrap; ddo-wrap-mode: no" &
    "wrap"
        Me.HeadKmfTaxKubn.Text = "1,234,567"
        Me.HeadKmfTaxKubn.Top = 1.338583!
        Me.HeadKmfTaxKubn.Visible = False
        Me.HeadKmfTaxKubn.Width = 0.551181!
        '
        'Label106
        '
        Me.Label106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Height = 0.1968504!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 6.236615!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 128"
        Me.Label106.Text = "出："
        Me.Label106.Top = 1.574803!
        Me.Label106.Width = 0.2988186!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.DataField = "Tanto"
        Me.TextBox16.Height = 0.1968504!
        Me.TextBox16.Left = 6.535433!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: right"
        Me.TextBox16.Text = "1234567890123"
        Me.TextBox16.Top = 1.574803!
        Me.TextBox16.Width = 0.9448819!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'Label102
        '
        Me.Label102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Height = 0.2362205!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 6.771654!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = ""
        Me.Label102.Text = ""
        Me.Label102.Top = 2.125984!
        Me.Label102.Width = 0.7086618!
        '
        'Label101
        '
        Me.Label101.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Height = 0.2362205!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 6.062993!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = ""
        Me.Label101.Text = ""
        Me.Label101.Top = 2.125984!
        Me.Label101.Width = 0.7086611!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.2362205!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 5.669291!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = ""
        Me.Label100.Text = ""
        Me.Label100.Top = 2.125984!
        Me.Label100.Width = 0.3937011!
        '
        'Label99
        '
        Me.Label99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.2362205!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 4.96063!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = ""
        Me.Label99.Text = ""
        Me.Label99.Top = 2.125984!
        Me.Label99.Width = 0.7086611!
        '
        'Label98
        '
        Me.Label98.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Height = 0.2362205!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 4.251969!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = ""
        Me.Label98.Text = ""
        Me.Label98.Top = 2.125984!
        Me.Label98.Width = 0.7086611!
        '
        'Label97
        '
        Me.Label97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Height = 0.2362205!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.543307!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = ""
        Me.Label97.Text = ""
        Me.Label97.Top = 2.125984!
        Me.Label97.Width = 0.7047243!
        '
        'Label96
        '
        Me.Label96.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.2362205!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 1.102363!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = ""
        Me.Label96.Text = ""
        Me.Label96.Top = 2.125984!
        Me.Label96.Width = 2.440945!
        '
        'Label95
        '
        Me.Label95.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Height = 0.2362205!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 0.07874016!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = ""
        Me.Label95.Text = ""
        Me.Label95.Top = 2.125984!
        Me.Label95.Width = 1.023622!
        '
        'Label94
        '
        Me.Label94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = 0.2362205!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 6.771654!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = ""
        Me.Label94.Text = ""
        Me.Label94.Top = 1.889764!
        Me.Label94.Width = 0.7086618!
        '
        'Label93
        '
        Me.Label93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Height = 0.2362205!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 6.062993!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = ""
        Me.Label93.Text = ""
        Me.Label93.Top = 1.889764!
        Me.Label93.Width = 0.7086611!
        '
        'Label92
        '
        Me.Label92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.2362205!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.669291!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = ""
        Me.Label92.Text = ""
        Me.Label92.Top = 1.889764!
        Me.Label92.Width = 0.3937011!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.2362205!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.96063!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = ""
        Me.Label91.Text = ""
        Me.Label91.Top = 1.889764!
        Me.Label91.Width = 0.7086611!
        '
        'Label90
        '
        Me.Label90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.2362205!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 4.251969!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = ""
        Me.Label90.Text = ""
        Me.Label90.Top = 1.889764!
        Me.Label90.Width = 0.7086611!
        '
        'Label89
        '
        Me.Label89.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Height = 0.2362205!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 3.543307!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = ""
        Me.Label89.Text = ""
        Me.Label89.Top = 1.889764!
        Me.Label89.Width = 0.7047243!
        '
        'Label88
        '
        Me.Label88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.2362205!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 1.102363!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = ""
        Me.Label88.Text = ""
        Me.Label88.Top = 1.889764!
        Me.Label88.Width = 2.440945!
        '
        'Label87
        '
        Me.Label87.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.2362205!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.07874016!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = ""
        Me.Label87.Text = ""
        Me.Label87.Top = 1.889764!
        Me.Label87.Width = 1.023622!
        '
        'Label86
        '
        Me.Label86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.2362205!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.771654!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = ""
        Me.Label86.Text = ""
        Me.Label86.Top = 1.653543!
        Me.Label86.Width = 0.7086618!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.2362205!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 6.062993!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = ""
        Me.Label85.Text = ""
        Me.Label85.Top = 1.653543!
        Me.Label85.Width = 0.7086611!
        '
        'Label84
        '
        Me.Label84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.2362205!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.669291!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = ""
        Me.Label84.Text = ""
        Me.Label84.Top = 1.653543!
        Me.Label84.Width = 0.3937011!
        '
        'Label83
        '
        Me.Label83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.2362205!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 4.96063!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = ""
        Me.Label83.Text = ""
        Me.Label83.Top = 1.653543!
        Me.Label83.Width = 0.7086611!
        '
        'Label82
        '
        Me.Label82.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.2362205!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.251969!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = ""
        Me.Label82.Text = ""
        Me.Label82.Top = 1.653543!
        Me.Label82.Width = 0.7086611!
        '
        'Label81
        '
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.2362205!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.543307!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = ""
        Me.Label81.Text = ""
        Me.Label81.Top = 1.653543!
        Me.Label81.Width = 0.7047243!
        '
        'Label80
        '
        Me.Label80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.2362205!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.102363!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = ""
        Me.Label80.Text = ""
        Me.Label80.Top = 1.653543!
        Me.Label80.Width = 2.440945!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.2362205!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.07874016!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = ""
        Me.Label79.Text = ""
        Me.Label79.Top = 1.653543!
        Me.Label79.Width = 1.023622!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.2362205!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 6.771654!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = ""
        Me.Label78.Text = ""
        Me.Label78.Top = 1.417323!
        Me.Label78.Width = 0.7086618!
        '
        'Label77
        '
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.2362205!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 6.062993!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = ""
        Me.Label77.Text = ""
        Me.Label77.Top = 1.417323!
        Me.Label77.Width = 0.7086611!
        '
        'Label76
        '
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.2362205!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.669291!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = ""
        Me.Label76.Text = ""
        Me.Label76.Top = 1.417323!
        Me.Label76.Width = 0.3937011!
        '
        'Label75
        '
        Me.Label75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.2362205!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.96063!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = ""
        Me.Label75.Text = ""
        Me.Label75.Top = 1.417323!
        Me.Label75.Width = 0.7086611!
        '
        'Label74
        '
        Me.Label74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.2362205!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.251969!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = ""
        Me.Label74.Text = ""
        Me.Label74.Top = 1.417323!
        Me.Label74.Width = 0.7086611!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.2362205!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 3.543307!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = ""
        Me.Label73.Text = ""
        Me.Label73.Top = 1.417323!
        Me.Label73.Width = 0.7047243!
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.2362205!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.102363!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = ""
        Me.Label72.Text = ""
        Me.Label72.Top = 1.417323!
        Me.Label72.Width = 2.440945!
        '
        'Label71
        '
        Me.Label71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.2362205!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.07874016!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = ""
        Me.Label71.Text = ""
        Me.Label71.Top = 1.417323!
        Me.Label71.Width = 1.023622!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.2362205!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 6.771654!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = ""
        Me.Label70.Text = ""
        Me.Label70.Top = 1.181102!
        Me.Label70.Width = 0.7086618!
        '
        'Label69
        '
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.2362205!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.062993!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = ""
        Me.Label69.Text = ""
        Me.Label69.Top = 1.181102!
        Me.Label69.Width = 0.7086611!
        '
        'Label68
        '
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.2362205!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 5.669291!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = ""
        Me.Label68.Text = ""
        Me.Label68.Top = 1.181102!
        Me.Label68.Width = 0.3937011!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.2362205!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.96063!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = ""
        Me.Label67.Text = ""
        Me.Label67.Top = 1.181102!
        Me.Label67.Width = 0.7086611!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.2362205!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 4.251969!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = ""
        Me.Label66.Text = ""
        Me.Label66.Top = 1.181102!
        Me.Label66.Width = 0.7086611!
        '
        'Label65
        '
        Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Height = 0.2362205!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 3.543307!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = ""
        Me.Label65.Text = ""
        Me.Label65.Top = 1.181102!
        Me.Label65.Width = 0.7047243!
        '
        'Label64
        '
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.2362205!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 1.102363!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = ""
        Me.Label64.Text = ""
        Me.Label64.Top = 1.181102!
        Me.Label64.Width = 2.440945!
        '
        'Label63
        '
        Me.Label63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label63.Height = 0.2362205!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.07874016!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = ""
        Me.Label63.Text = ""
        Me.Label63.Top = 1.181102!
        Me.Label63.Width = 1.023622!
        '
        'Label62
        '
        Me.Label62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.2362205!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.771654!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = ""
        Me.Label62.Text = ""
        Me.Label62.Top = 0.944882!
        Me.Label62.Width = 0.7086618!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.2362205!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 6.062993!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = ""
        Me.Label61.Text = ""
        Me.Label61.Top = 0.944882!
        Me.Label61.Width = 0.7086611!
        '
        'Label60
        '
        Me.Label60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label60.Height = 0.2362205!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 5.669291!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = ""
        Me.Label60.Text = ""
        Me.Label60.Top = 0.944882!
        Me.Label60.Width = 0.3937011!
        '
        'Label59
        '
        Me.Label59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Height = 0.2362205!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 4.96063!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = ""
        Me.Label59.Text = ""
        Me.Label59.Top = 0.944882!
        Me.Label59.Width = 0.7086611!
        '
        'Label58
        '
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.2362205!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.251969!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = ""
        Me.Label58.Text = ""
        Me.Label58.Top = 0.944882!
        Me.Label58.Width = 0.7086611!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.2362205!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 3.543307!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = ""
        Me.Label57.Text = ""
        Me.Label57.Top = 0.944882!
        Me.Label57.Width = 0.7047243!
        '
        'Label56
        '
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.2362205!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 1.102363!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = ""
        Me.Label56.Text = ""
        Me.Label56.Top = 0.944882!
        Me.Label56.Width = 2.440945!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.2362205!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.07874016!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = ""
        Me.Label55.Text = ""
        Me.Label55.Top = 0.944882!
        Me.Label55.Width = 1.023622!
        '
        'Label54
        '
        Me.Label54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.2362205!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 6.771654!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = ""
        Me.Label54.Text = ""
        Me.Label54.Top = 0.7086611!
        Me.Label54.Width = 0.7086618!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.2362205!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 6.062993!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = ""
        Me.Label53.Text = ""
        Me.Label53.Top = 0.7086611!
        Me.Label53.Width = 0.7086611!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.2362205!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 5.669291!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = ""
        Me.Label52.Text = ""
        Me.Label52.Top = 0.7086611!
        Me.Label52.Width = 0.3937011!
        '
        'Label51
        '
        Me.Label51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label51.Height = 0.2362205!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.96063!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = ""
        Me.Label51.Text = ""
        Me.Label51.Top = 0.7086611!
        Me.Label51.Width = 0.7086611!
        '
        'Label50
        '
        Me.Label50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label50.Height = 0.2362205!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.251969!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = ""
        Me.Label50.Text = ""
        Me.Label50.Top = 0.7086611!
        Me.Label50.Width = 0.7086611!
        '
        'Label49
        '
        Me.Label49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label49.Height = 0.2362205!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.543307!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = ""
        Me.Label49.Text = ""
        Me.Label49.Top = 0.7086611!
        Me.Label49.Width = 0.7047243!
        '
        'Label48
        '
        Me.Label48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label48.Height = 0.2362205!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 1.102363!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = ""
        Me.Label48.Text = ""
        Me.Label48.Top = 0.7086611!
        Me.Label48.Width = 2.440945!
        '
        'Label47
        '
        Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label47.Height = 0.2362205!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.07874016!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = ""
        Me.Label47.Text = ""
        Me.Label47.Top = 0.7086611!
        Me.Label47.Width = 1.023622!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.2362205!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 6.771654!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = ""
        Me.Label46.Text = ""
        Me.Label46.Top = 0.472441!
        Me.Label46.Width = 0.7086618!
        '
        'Label45
        '
        Me.Label45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label45.Height = 0.2362205!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 6.062993!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = ""
        Me.Label45.Text = ""
        Me.Label45.Top = 0.472441!
        Me.Label45.Width = 0.7086611!
        '
        'Label44
        '
        Me.Label44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label44.Height = 0.2362205!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.669291!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = ""
        Me.Label44.Text = ""
        Me.Label44.Top = 0.472441!
        Me.Label44.Width = 0.3937011!
        '
        'Label43
        '
        Me.Label43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label43.Height = 0.2362205!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 4.96063!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = ""
        Me.Label43.Text = ""
        Me.Label43.Top = 0.472441!
        Me.Label43.Width = 0.7086611!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.2362205!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.251969!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = ""
        Me.Label42.Text = ""
        Me.Label42.Top = 0.472441!
        Me.Label42.Width = 0.7086611!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.2362205!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.543307!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = ""
        Me.Label41.Text = ""
        Me.Label41.Top = 0.472441!
        Me.Label41.Width = 0.7047243!
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label40.Height = 0.2362205!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 1.102363!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = ""
        Me.Label40.Text = ""
        Me.Label40.Top = 0.472441!
        Me.Label40.Width = 2.440945!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.2362205!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.07874016!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = ""
        Me.Label39.Text = ""
        Me.Label39.Top = 0.472441!
        Me.Label39.Width = 1.023622!
        '
        'Label38
        '
        Me.Label38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label38.Height = 0.2362205!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 6.771654!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = ""
        Me.Label38.Text = ""
        Me.Label38.Top = 0.2362205!
        Me.Label38.Width = 0.7086618!
        '
        'Label37
        '
        Me.Label37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label37.Height = 0.2362205!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 6.062993!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = ""
        Me.Label37.Text = ""
        Me.Label37.Top = 0.2362205!
        Me.Label37.Width = 0.7086611!
        '
        'Label36
        '
        Me.Label36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label36.Height = 0.2362205!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.669291!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = ""
        Me.Label36.Text = ""
        Me.Label36.Top = 0.2362205!
        Me.Label36.Width = 0.3937011!
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.2362205!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.96063!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = ""
        Me.Label35.Text = ""
        Me.Label35.Top = 0.2362205!
        Me.Label35.Width = 0.7086611!
        '
        'Label34
        '
        Me.Label34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label34.Height = 0.2362205!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 4.251969!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = ""
        Me.Label34.Text = ""
        Me.Label34.Top = 0.2362205!
        Me.Label34.Width = 0.7086611!
        '
        'Label33
        '
        Me.Label33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label33.Height = 0.2362205!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.543307!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = ""
        Me.Label33.Text = ""
        Me.Label33.Top = 0.2362205!
        Me.Label33.Width = 0.7047243!
        '
        'Label32
        '
        Me.Label32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label32.Height = 0.2362205!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.102363!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = ""
        Me.Label32.Text = ""
        Me.Label32.Top = 0.2362205!
        Me.Label32.Width = 2.440945!
        '
        'Label31
        '
        Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label31.Height = 0.2362205!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.07874016!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = ""
        Me.Label31.Text = ""
        Me.Label31.Top = 0.2362205!
        Me.Label31.Width = 1.023622!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.2362205!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.771654!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = ""
        Me.Label30.Text = ""
        Me.Label30.Top = 1.490116E-08!
        Me.Label30.Width = 0.7086618!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.2362205!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.062993!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = ""
        Me.Label29.Text = ""
        Me.Label29.Top = 0!
        Me.Label29.Width = 0.7086611!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.2362205!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.669291!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = ""
        Me.Label28.Top = 1.490116E-08!
        Me.Label28.Width = 0.3937011!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.2362205!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.96063!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = ""
        Me.Label27.Text = ""
        Me.Label27.Top = 0.0!
        Me.Label27.Width = 0.7086611!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.2362205!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.251969!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = ""
        Me.Label26.Text = ""
        Me.Label26.Top = 1.490116E-08!
        Me.Label26.Width = 0.7086611!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.2362205!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.543307!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = ""
        Me.Label25.Text = ""
        Me.Label25.Top = 0.0!
        Me.Label25.Width = 0.7047243!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.2362205!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.102363!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = ""
        Me.Label24.Text = ""
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 2.440945!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.2362205!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.07874016!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = ""
        Me.Label23.Text = ""
        Me.Label23.Top = 1.490116E-08!
        Me.Label23.Width = 1.023622!
        '
        'GroupHeader5
        '
        Me.GroupHeader5.CanGrow = False
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label102, Me.Label101, Me.Label100, Me.Label99, Me.Label98, Me.Label97, Me.Label96, Me.Label95, Me.Label94, Me.Label93, Me.Label92, Me.Label91, Me.Label90, Me.Label89, Me.Label88, Me.Label87, Me.Label86, Me.Label85, Me.Label84, Me.Label83, Me.Label82, Me.Label81, Me.Label80, Me.Label79, Me.Label78, Me.Label77, Me.Label76, Me.Label75, Me.Label74, Me.Label73, Me.Label72, Me.Label71, Me.Label70, Me.Label69, Me.Label68, Me.Label67, Me.Label66, Me.Label65, Me.Label64, Me.Label63, Me.Label62, Me.Label61, Me.Label60, Me.Label59, Me.Label58, Me.Label57, Me.Label56, Me.Label55, Me.Label54, Me.Label53, Me.Label52, Me.Label51, Me.Label50, Me.Label49, Me.Label48, Me.Label47, Me.Label46, Me.Label45, Me.Label44, Me.Label43, Me.Label42, Me.Label41, Me.Label40, Me.Label39, Me.Label38, Me.Label37, Me.Label36, Me.Label35, Me.Label34, Me.Label33, Me.Label32, Me.Label31, Me.Label30, Me.Label29, Me.Label28, Me.Label27, Me.Label26, Me.Label25, Me.Label24, Me.Label23})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader5.Height = 2.362205!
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
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "{PageNumber} / {PageCount}"
        Me.ReportInfo3.Height = 0.1574804!
        Me.ReportInfo3.Left = 6.692914!
        Me.ReportInfo3.MultiLine = False
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ReportInfo3.SummaryGroup = "GroupHeader4"
        Me.ReportInfo3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo3.Top = 0.3937008!
        Me.ReportInfo3.Width = 0.7874014!
        '
        'ReportInfo4
        '
        Me.ReportInfo4.FormatString = "{PageCount}"
        Me.ReportInfo4.Height = 0.1574804!
        Me.ReportInfo4.Left = 5.748032!
        Me.ReportInfo4.MultiLine = False
        Me.ReportInfo4.Name = "ReportInfo4"
        Me.ReportInfo4.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.ReportInfo4.SummaryGroup = "GroupHeader4"
        Me.ReportInfo4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.ReportInfo4.Top = 0.3937007!
        Me.ReportInfo4.Visible = False
        Me.ReportInfo4.Width = 0.7874014!
        '
        'ReportDeliverySlip
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3543307!
        Me.PageSettings.Margins.Right = 0.3543307!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 8.267716!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.PageSettings.PaperWidth = 5.826772!
        Me.PrintWidth = 7.565355!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" &
            "; color: Black; font-family: ""ＭＳ ゴシック""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""ＭＳ ゴシック""; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""ＭＳ ゴシ" &
            "ック""; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-weight: bold; text-align: center; ddo-char-set: 186", "TableHeader", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 9pt; ddo-char-set: 186", "TableRow", "Normal"))
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyakuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Urkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Urkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeisaiKubn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcludingTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubtotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadExcludingTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadSubtotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadFare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tenpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadKmfTaxKubn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
