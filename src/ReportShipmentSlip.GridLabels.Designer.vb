Partial Public Class ReportShipmentSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 8.0315!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "text-align: center"
        Me.Label74.Text = ""
        Me.Label74.Top = 1.417323!
        Me.Label74.Width = 0.8661417!
        '
        'Label75
        '
        Me.Label75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.472441!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 7.322833!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-align: center"
        Me.Label75.Text = ""
        Me.Label75.Top = 1.417323!
        Me.Label75.Width = 0.7086618!
        '
        'Label76
        '
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.472441!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.614174!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "text-align: center"
        Me.Label76.Text = ""
        Me.Label76.Top = 1.417323!
        Me.Label76.Width = 0.7086591!
        '
        'Label77
        '
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.472441!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.905513!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "text-align: center"
        Me.Label77.Text = ""
        Me.Label77.Top = 1.417323!
        Me.Label77.Width = 0.7086618!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.472441!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.047245!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: center"
        Me.Label78.Text = ""
        Me.Label78.Top = 1.417323!
        Me.Label78.Width = 3.858267!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.472441!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.07874016!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "text-align: center"
        Me.Label79.Text = ""
        Me.Label79.Top = 1.889764!
        Me.Label79.Width = 0.3937007!
        '
        'Label80
        '
        Me.Label80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.472441!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.472441!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: center"
        Me.Label80.Text = ""
        Me.Label80.Top = 1.889764!
        Me.Label80.Width = 0.3937007!
        '
        'Label81
        '
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.472441!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.8661417!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "text-align: center"
        Me.Label81.Text = ""
        Me.Label81.Top = 1.889764!
        Me.Label81.Width = 0.3937007!
        '
        'Label82
        '
        Me.Label82.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.472441!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.259842!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "text-align: center"
        Me.Label82.Text = ""
        Me.Label82.Top = 1.889764!
        Me.Label82.Width = 0.3937007!
        '
        'Label83
        '
        Me.Label83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.472441!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 1.653544!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-align: center"
        Me.Label83.Text = ""
        Me.Label83.Top = 1.889764!
        Me.Label83.Width = 0.3937007!
        '
        'Label84
        '
        Me.Label84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.472441!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 8.897638!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "text-align: center"
        Me.Label84.Text = ""
        Me.Label84.Top = 1.889764!
        Me.Label84.Width = 0.3937007!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.472441!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 8.0315!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: center"
        Me.Label85.Text = ""
        Me.Label85.Top = 1.889764!
        Me.Label85.Width = 0.8661417!
        '
        'Label86
        '
        Me.Label86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.472441!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 7.322833!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "text-align: center"
        Me.Label86.Text = ""
        Me.Label86.Top = 1.889764!
        Me.Label86.Width = 0.7086618!
        '
        'Label87
        '
        Me.Label87.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.472441!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 6.614174!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "text-align: center"
        Me.Label87.Text = ""
        Me.Label87.Top = 1.889764!
        Me.Label87.Width = 0.7086591!
        '
        'Label88
        '
        Me.Label88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.472441!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.905513!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-align: center"
        Me.Label88.Text = ""
        Me.Label88.Top = 1.889764!
        Me.Label88.Width = 0.7086618!
        '
        'Label89
        '
        Me.Label89.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Height = 0.472441!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 2.047245!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "text-align: center"
        Me.Label89.Text = ""
        Me.Label89.Top = 1.889764!
        Me.Label89.Width = 3.858267!
        '
        'Label90
        '
        Me.Label90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.472441!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.07874018!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: center"
        Me.Label90.Text = ""
        Me.Label90.Top = 2.362205!
        Me.Label90.Width = 0.3937007!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.472441!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.4724411!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "text-align: center"
        Me.Label91.Text = ""
        Me.Label91.Top = 2.362205!
        Me.Label91.Width = 0.3937007!
        '
        'Label92
        '
        Me.Label92.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.472441!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.8661417!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: center"
        Me.Label92.Text = ""
        Me.Label92.Top = 2.362205!
        Me.Label92.Width = 0.3937007!
        '
        'Label93
        '
        Me.Label93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Height = 0.472441!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 1.259842!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "text-align: center"
        Me.Label93.Text = ""
        Me.Label93.Top = 2.362205!
        Me.Label93.Width = 0.3937007!
        '
        'Label94
        '
        Me.Label94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = 0.472441!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.653544!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "text-align: center"
        Me.Label94.Text = ""
        Me.Label94.Top = 2.362205!
        Me.Label94.Width = 0.3937007!
        '
        'Label95
        '
        Me.Label95.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Height = 0.472441!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 8.897638!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "text-align: center"
        Me.Label95.Text = ""
        Me.Label95.Top = 2.362205!
        Me.Label95.Width = 0.3937007!
        '
        'Label96
        '
        Me.Label96.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.472441!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 8.0315!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "text-align: center"
        Me.Label96.Text = ""
        Me.Label96.Top = 2.362205!
        Me.Label96.Width = 0.8661417!
        '
        'Label97
        '
        Me.Label97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Height = 0.472441!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 7.322833!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "text-align: center"
        Me.Label97.Text = ""
        Me.Label97.Top = 2.362205!
        Me.Label97.Width = 0.7086618!
        '
        'Label98
        '
        Me.Label98.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Height = 0.472441!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 6.614174!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "text-align: center"
        Me.Label98.Text = ""
        Me.Label98.Top = 2.362205!
        Me.Label98.Width = 0.7086591!
        '
        'Label99
        '
        Me.Label99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.472441!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 5.905513!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "text-align: center"
        Me.Label99.Text = ""
        Me.Label99.Top = 2.362205!
        Me.Label99.Width = 0.7086618!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.472441!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 2.047245!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "text-align: center"
        Me.Label100.Text = ""
        Me.Label100.Top = 2.362205!
        Me.Label100.Width = 3.858267!
        '
        'Label101
        '
        Me.Label101.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Height = 0.472441!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.07874018!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "text-align: center"
        Me.Label101.Text = ""
        Me.Label101.Top = 2.834646!
        Me.Label101.Width = 0.3937007!
        '
        'Label102
        '
        Me.Label102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Height = 0.472441!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.4724411!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "text-align: center"
        Me.Label102.Text = ""
        Me.Label102.Top = 2.834646!
        Me.Label102.Width = 0.3937007!
        '
        'Label103
        '
        Me.Label103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Height = 0.472441!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.8661417!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "text-align: center"
        Me.Label103.Text = ""
        Me.Label103.Top = 2.834646!
        Me.Label103.Width = 0.3937007!
        '
        'Label104
        '
        Me.Label104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Height = 0.472441!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 1.259842!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-align: center"
        Me.Label104.Text = ""
        Me.Label104.Top = 2.834646!
        Me.Label104.Width = 0.3937007!
        '
        'Label105
        '
        Me.Label105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Height = 0.472441!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 1.653544!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "text-align: center"
        Me.Label105.Text = ""
        Me.Label105.Top = 2.834646!
        Me.Label105.Width = 0.3937007!
        '
        'Label106
        '
        Me.Label106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Height = 0.472441!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 8.897638!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "text-align: center"
        Me.Label106.Text = ""
        Me.Label106.Top = 2.834646!
        Me.Label106.Width = 0.3937007!
        '
        'Label107
        '
        Me.Label107.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Height = 0.472441!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 8.0315!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "text-align: center"
        Me.Label107.Text = ""
        Me.Label107.Top = 2.834646!
        Me.Label107.Width = 0.8661417!
        '
        'Label108
        '
        Me.Label108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Height = 0.472441!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 7.322833!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "text-align: center"
        Me.Label108.Text = ""
        Me.Label108.Top = 2.834646!
        Me.Label108.Width = 0.7086618!
        '
        'Label109
        '
        Me.Label109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Height = 0.472441!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 6.614174!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "text-align: center"
        Me.Label109.Text = ""
        Me.Label109.Top = 2.834646!
        Me.Label109.Width = 0.7086591!
        '
        'Label110
        '
        Me.Label110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Height = 0.472441!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 5.905513!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: center"
        Me.Label110.Text = ""
        Me.Label110.Top = 2.834646!
        Me.Label110.Width = 0.7086618!
        '
        'Label111
        '
        Me.Label111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Height = 0.472441!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.047245!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: center"
        Me.Label111.Text = ""
        Me.Label111.Top = 2.834646!
        Me.Label111.Width = 3.858267!
        '
        'Label112
        '
        Me.Label112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Height = 0.472441!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.07874016!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: center"
        Me.Label112.Text = ""
        Me.Label112.Top = 3.307087!
        Me.Label112.Width = 0.3937007!
        '
        'Label113
        '
        Me.Label113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Height = 0.472441!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.472441!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "text-align: center"
        Me.Label113.Text = ""
        Me.Label113.Top = 3.307087!
        Me.Label113.Width = 0.3937007!
        '
        'Label114
        '
        Me.Label114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Height = 0.472441!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.8661417!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: center"
        Me.Label114.Text = ""
        Me.Label114.Top = 3.307087!
        Me.Label114.Width = 0.3937007!
        '
        'Label115
        '
        Me.Label115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Height = 0.472441!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 1.259842!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: center"
        Me.Label115.Text = ""
        Me.Label115.Top = 3.307087!
        Me.Label115.Width = 0.3937007!
        '
        'Label116
        '
        Me.Label116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Height = 0.472441!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.653544!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: center"
        Me.Label116.Text = ""
        Me.Label116.Top = 3.307087!
        Me.Label116.Width = 0.3937007!
        '
        'Label117
        '
        Me.Label117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label117.Height = 0.472441!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 8.897638!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: center"
        Me.Label117.Text = ""
        Me.Label117.Top = 3.307087!
        Me.Label117.Width = 0.3937007!
        '
        'Label118
        '
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = 0.472441!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 8.0315!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: center"
        Me.Label118.Text = ""
        Me.Label118.Top = 3.307087!
        Me.Label118.Width = 0.8661417!
        '
        'Label119
        '
        Me.Label119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Height = 0.472441!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 7.322833!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "text-align: center"
        Me.Label119.Text = ""
        Me.Label119.Top = 3.307087!
        Me.Label119.Width = 0.7086618!
        '
        'Label120
        '
        Me.Label120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Height = 0.472441!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.614174!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: center"
        Me.Label120.Text = ""
        Me.Label120.Top = 3.307087!
        Me.Label120.Width = 0.7086591!
        '
        'Label121
        '
        Me.Label121.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Height = 0.472441!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 5.905513!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "text-align: center"
        Me.Label121.Text = ""
        Me.Label121.Top = 3.307087!
        Me.Label121.Width = 0.7086618!
        '
        'Label122
        '
        Me.Label122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Height = 0.472441!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.047245!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: center"
        Me.Label122.Text = ""
        Me.Label122.Top = 3.307087!
        Me.Label122.Width = 3.858267!
        '
        'Label123
        '
        Me.Label123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Height = 0.472441!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0.07874018!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "text-align: center"
        Me.Label123.Text = ""
        Me.Label123.Top = 3.779528!
        Me.Label123.Width = 0.3937007!
        '
        'Label124
        '
        Me.Label124.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Height = 0.472441!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 0.4724411!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: center"
        Me.Label124.Text = ""
        Me.Label124.Top = 3.779528!
        Me.Label124.Width = 0.3937007!
        '
        'Label125
        '
        Me.Label125.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Height = 0.472441!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.8661417!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: center"
        Me.Label125.Text = ""
        Me.Label125.Top = 3.779528!
        Me.Label125.Width = 0.3937007!
        '
        'Label126
        '
        Me.Label126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.472441!
    End Sub

End Class
