' Defines an ActiveReports section report with page header, detail and page footer sections, whose
' constructor runs designer-generated setup before the report is used.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ReportDeliverySlip
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers attach to these sections' events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    ''' <summary>
    ''' These values are instance fields, so each lasts as long as this report instance.
    ''' </summary>
    Dim TotalMemoValue As String
    Dim FareValue As String
    Dim SubtotalAmountValue As String
    Dim ExcludingTaxValue As String
    Dim TotalAmountValue As String

    ''' <summary>
    ''' InitializeComponent runs first so the designer layout is in place before any other use.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the base class cleanup runs here.
        MyBase.Dispose(disposing)
    End Sub

End Class
