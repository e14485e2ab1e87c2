Partial Public Class ReportShipmentSlip

    Inherits GrapeCity.ActiveReports.SectionReport


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 1.259842!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: center"
        Me.Label126.Text = ""
        Me.Label126.Top = 3.779528!
        Me.Label126.Width = 0.3937007!
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.472441!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.653544!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: center"
        Me.Label127.Text = ""
        Me.Label127.Top = 3.779528!
        Me.Label127.Width = 0.3937007!
        Me.Label128.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.472441!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 8.897638!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: center"
        Me.Label128.Text = ""
        Me.Label128.Top = 3.779528!
        Me.Label128.Width = 0.3937007!
        Me.Label129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.472441!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 8.0315!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "text-align: center"
        Me.Label129.Text = ""
        Me.Label129.Top = 3.779528!
        Me.Label129.Width = 0.8661417!
        Me.Label130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Height = 0.472441!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 7.322833!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: center"
        Me.Label130.Text = ""
        Me.Label130.Top = 3.779528!
        Me.Label130.Width = 0.7086618!
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.472441!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 6.614174!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: center"
        Me.Label131.Text = ""
        Me.Label131.Top = 3.779528!
        Me.Label131.Width = 0.7086591!
        Me.Label132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.472441!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 5.905513!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "text-align: center"
        Me.Label132.Text = ""
        Me.Label132.Top = 3.779528!
        Me.Label132.Width = 0.7086618!
        Me.Label133.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = 0.472441!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.047245!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "text-align: center"
        Me.Label133.Text = ""
        Me.Label133.Top = 3.779528!
        Me.Label133.Width = 3.858267!
        Me.Label134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = 0.472441!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 0.07874016!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: center"
        Me.Label134.Text = ""
        Me.Label134.Top = 4.251968!
        Me.Label134.Width = 0.3937007!
        Me.Label135.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Height = 0.472441!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 0.472441!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "text-align: center"
        Me.Label135.Text = ""
        Me.Label135.Top = 4.251968!
        Me.Label135.Width = 0.3937007!
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = 0.472441!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.8661417!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: center"
        Me.Label136.Text = ""
        Me.Label136.Top = 4.251968!
        Me.Label136.Width = 0.3937007!
        Me.Label137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Height = 0.472441!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 1.259842!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "text-align: center"
        Me.Label137.Text = ""
        Me.Label137.Top = 4.251968!
        Me.Label137.Width = 0.3937007!
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.472441!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 1.653544!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: center"
        Me.Label138.Text = ""
        Me.Label138.Top = 4.251968!
        Me.Label138.Width = 0.3937007!
        Me.Label139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.472441!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 8.897638!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "text-align: center"
        Me.Label139.Text = ""
        Me.Label139.Top = 4.251968!
        Me.Label139.Width = 0.3937007!
        Me.Label140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.472441!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 8.0315!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "text-align: center"
        Me.Label140.Text = ""
        Me.Label140.Top = 4.251968!
        Me.Label140.Width = 0.8661417!
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.472441!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 7.322833!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "text-align: center"
        Me.Label141.Text = ""
        Me.Label141.Top = 4.251968!
        Me.Label141.Width = 0.7086618!
        Me.Label142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = 0.472441!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 6.614174!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "text-align: center"
        Me.Label142.Text = ""
        Me.Label142.Top = 4.251968!
        Me.Label142.Width = 0.7086591!
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.472441!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 5.905513!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "text-align: center"
        Me.Label143.Text = ""
        Me.Label143.Top = 4.251968!
        Me.Label143.Width = 0.7086618!
        Me.Label144.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = 0.472441!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 2.047245!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "text-align: center"
        Me.Label144.Text = ""
        Me.Label144.Top = 4.251968!
        Me.Label144.Width = 3.858267!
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
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.TextBox1, Me.Label3, Me.TextBox2, Me.TextBox3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox4, Me.Label9, Me.Label10, Me.Label11, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.Label12, Me.Label13, Me.Label14, Me.TextBox8, Me.TextBox9, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.HeadTotalMemo, Me.TextBox21})
        Me.GroupHeader3.DataField = "Denp"
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader3.Height = 1.417324!
        Me.GroupHeader3.KeepTogether = True
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupHeader3.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        '
        'HeadTotalMemo
        '
        Me.HeadTotalMemo.DataField = "TotalMemo"
        Me.HeadTotalMemo.Height = 0.1574803!
        Me.HeadTotalMemo.Left = 7.401575!
        Me.HeadTotalMemo.Name = "HeadTotalMemo"
        Me.HeadTotalMemo.Style = "white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.HeadTotalMemo.Text = "123456789012345678901234567890123456789012345678901234567890"
        Me.HeadTotalMemo.Top = 0.0!
        Me.HeadTotalMemo.Visible = False
        Me.HeadTotalMemo.Width = 0.5314965!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Label142, Me.Label143, Me.Label144})
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader4.Height = 4.72441!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        Me.GroupHeader4.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        Me.GroupHeader4.UnderlayNext = True
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "Kubn"
        Me.TextBox21.Height = 0.1968504!
        Me.TextBox21.Left = 6.614174!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.TextBox21.Text = "【 予約 】"
        Me.TextBox21.Top = 0.1181102!
        Me.TextBox21.Width = 0.7086618!
        '
        'ReportShipmentSlip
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" &
            "t; color: Black; font-family: ""ＭＳ ゴシック""; ddo-char-set: 186; vertical-align: middle", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""ＭＳ ゴシック""; ddo-char-set:" &
            " 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""ＭＳ ゴシッ" &
            "ク""; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeisaiKubn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadTotalMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
