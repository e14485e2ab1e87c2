Partial Public Class ReportShipmentSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports Designer で必要です。
    'ActiveReports Designerを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportShipmentSlip))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.MeisaiKubn = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TotalMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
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
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.HeadTotalMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MeisaiKubn,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TotalMemo,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label77,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label80,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label84,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label92,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label95,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label96,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label98,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label99,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label100,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label101,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label103,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label108,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label111,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label113,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label114,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label116,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label117,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label118,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label129,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label130,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label131,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label132,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label133,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label134,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label135,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label136,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label137,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label140,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label143,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label144,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.HeadTotalMemo,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading1"
        Me.Label1.Height = 0.3149606!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.622047!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: center"
        Me.Label1.Text = "出 荷 明 細 書"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.968504!
        '
        'Label2
        '
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1574803!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Text = "受注No."
        Me.Label2.Top = 0.1181102!
        Me.Label2.Width = 0.5511812!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Denp"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.7086615!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox1.Text = "123456789012"
        Me.TextBox1.Top = 0.1181102!
        Me.TextBox1.Width = 0.8661417!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.653543!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: right"
        Me.Label3.Text = "コード："
        Me.Label3.Top = 0.1181102!
        Me.Label3.Width = 0.6299212!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Kyaku"
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 2.283465!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox2.Text = "1234567890"
        Me.TextBox2.Top = 0.1181102!
        Me.TextBox2.Width = 0.7874016!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 8.976378!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox3.SummaryGroup = "GroupHeader3"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.TextBox3.Text = "12"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.2362204!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 8.503938!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = "Page："
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.4724407!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.3149607!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.07874016!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 0.3149607!
        Me.Label5.Width = 9.212599!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.3149606!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.07874015!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = ""
        Me.Label6.Top = 0.6299213!
        Me.Label6.Width = 9.212599!
        '
        'Label7
        '
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.1574803!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Text = "受注者"
        Me.Label7.Top = 0.3937008!
        Me.Label7.Width = 0.472441!
        '
        'Label8
        '
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.1574803!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "出荷担当者１Ｆ"
        Me.Label8.Top = 0.7086614!
        Me.Label8.Width = 1.023622!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TantoName"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 0.6299213!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox4.Text = "123456789012"
        Me.TextBox4.Top = 0.3937008!
        Me.TextBox4.Width = 1.653543!
        '
        'Label9
        '
        Me.Label9.Height = 0.1968504!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.125984!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = ""
        Me.Label9.Text = "２Ｆ"
        Me.Label9.Top = 0.7086615!
        Me.Label9.Width = 0.3149607!
        '
        'Label10
        '
        Me.Label10.Height = 0.1968504!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 3.307087!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = ""
        Me.Label10.Text = "店名"
        Me.Label10.Top = 0.3937008!
        Me.Label10.Width = 0.3149608!
        '
        'Label11
        '
        Me.Label11.Height = 0.1968504!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.228347!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = ""
        Me.Label11.Text = "ＴＥＬ"
        Me.Label11.Top = 0.7086618!
        Me.Label11.Width = 0.472441!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "TenpoName"
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 3.700788!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox5.Text = "１２３４５６７８９０"
        Me.TextBox5.Top = 0.3937008!
        Me.TextBox5.Width = 2.283465!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Tel"
        Me.TextBox6.Height = 0.1968504!
        Me.TextBox6.Left = 3.700788!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox6.Text = "012-345-6789"
        Me.TextBox6.Top = 0.7086614!
        Me.TextBox6.Width = 1.574803!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "DaibikiKubn"
        Me.TextBox7.Height = 0.1968504!
        Me.TextBox7.Left = 5.590551!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox7.Text = "【 代引 】"
        Me.TextBox7.Top = 0.1181103!
        Me.TextBox7.Width = 0.7086616!
        '
        'Label12
        '
        Me.Label12.Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.062993!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: right"
        Me.Label12.Text = "受注日"
        Me.Label12.Top = 0.3937009!
        Me.Label12.Width = 0.5511813!
        '
        'Label13
        '
        Me.Label13.Height = 0.1968504!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.062993!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: right"
        Me.Label13.Text = "納期"
        Me.Label13.Top = 0.7086615!
        Me.Label13.Width = 0.5511808!
        '
        'Label14
        '
        Me.Label14.Height = 0.1968504!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.086615!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: left"
        Me.Label14.Text = "月"
        Me.Label14.Top = 0.3937008!
        Me.Label14.Width = 0.2362213!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "MM"
        Me.TextBox8.Height = 0.1968504!
        Me.TextBox8.Left = 6.771658!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox8.Text = "12"
        Me.TextBox8.Top = 0.3937008!
        Me.TextBox8.Width = 0.2362203!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "DD"
        Me.TextBox9.Height = 0.1968504!
        Me.TextBox9.Left = 7.322836!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "text-align: right; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox9.Text = "12"
        Me.TextBox9.Top = 0.3937007!
        Me.TextBox9.Width = 0.2362203!
        '
        'Label15
        '
        Me.Label15.Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.637796!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: left"
        Me.Label15.Text = "日"
        Me.Label15.Top = 0.3937008!
        Me.Label15.Width = 0.2362213!
        '
        'Label16
        '
        Me.Label16.Height = 0.1968504!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 7.086611!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: left"
        Me.Label16.Text = "月"
        Me.Label16.Top = 0.7086614!
        Me.Label16.Width = 0.2362213!
        '
        'Label17
        '
        Me.Label17.Height = 0.1968504!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.637798!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: left"
        Me.Label17.Text = "日"
        Me.Label17.Top = 0.7086614!
        Me.Label17.Width = 0.2362213!
        '
        'Label18
        '
        Me.Label18.Height = 0.1968504!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 7.874016!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "text-align: left"
        Me.Label18.Text = "指定"
        Me.Label18.Top = 0.7086611!
        Me.Label18.Width = 0.3937016!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.1574803!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.07874016!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = ""
        Me.Label19.Text = ""
        Me.Label19.Top = 0.944882!
        Me.Label19.Width = 9.212597!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3149608!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.07874016!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "text-align: center"
        Me.Label20.Text = "ﾌﾛｱ"
        Me.Label20.Top = 1.102362!
        Me.Label20.Width = 0.3937008!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3149607!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.472441!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "text-align: center"
        Me.Label21.Text = "在庫"
        Me.Label21.Top = 1.102362!
        Me.Label21.Width = 0.3937008!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.3149607!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.8661418!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "text-align: center"
        Me.Label22.Text = "発注"
        Me.Label22.Top = 1.102363!
        Me.Label22.Width = 0.3937007!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.3149607!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.259843!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "text-align: center"
        Me.Label23.Text = "取置"
        Me.Label23.Top = 1.102362!
        Me.Label23.Width = 0.3937007!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.3149607!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.653543!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-align: center"
        Me.Label24.Text = "Ｍ"
        Me.Label24.Top = 1.102363!
        Me.Label24.Width = 0.3937007!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.3149607!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 8.897638!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "text-align: center"
        Me.Label25.Text = "出荷"
        Me.Label25.Top = 1.102362!
        Me.Label25.Width = 0.3937007!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.3149607!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 8.031497!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-align: center"
        Me.Label26.Text = "備考/入荷日"
        Me.Label26.Top = 1.102363!
        Me.Label26.Width = 0.8661413!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.3149607!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.322835!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "text-align: center"
        Me.Label27.Text = ""
        Me.Label27.Top = 1.102362!
        Me.Label27.Width = 0.7086616!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.3149607!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.614174!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "text-align: center"
        Me.Label28.Text = "上 代"
        Me.Label28.Top = 1.102362!
        Me.Label28.Width = 0.7086587!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.3149607!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 5.905512!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "text-align: center"
        Me.Label29.Text = "数 量"
        Me.Label29.Top = 1.102362!
        Me.Label29.Width = 0.7086616!
        '
        'Label30
        '
        Me.Label30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.3149607!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 2.047245!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "text-align: center"
        Me.Label30.Text = "商 品 名"
        Me.Label30.Top = 1.102363!
        Me.Label30.Width = 3.858268!
        '
        'Label31
        '
        Me.Label31.Height = 0.3149607!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 2.047245!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents MeisaiKubn As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TotalMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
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
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents HeadTotalMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
