' A sectioned report that fills in run-time values and pictures while it formats. Before data
' binding, it adds a "Date" field holding today's date and loads an optional picture from a fixed
' file name. Each detail row adds an honorific suffix to the KyakuName text. Each GroupHeader4
' picks a bitmap whose file name comes from the Tenpo value. Picture2 carries its image from one
' group to the next until it is replaced.
Partial Public Class ReportOrderSlip
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Tenpo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents KyakuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ReportOrderSlip_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' The field must be added before its value can be set. In a custom format string, "/" is
        ' replaced by the current culture's date separator.
        Me.Fields.Add("Date")
        Me.Fields("Date").Value = Today.ToString("yyyy/MM/dd")
        ' The relative path resolves against the current working directory. A missing file leaves
        ' the picture empty instead of letting FromFile throw.
        If System.IO.File.Exists("ReportOrderSlip.bmp") Then
            Me.Picture1.Image = Image.FromFile("ReportOrderSlip.bmp")
        Else
            Me.Picture1.Image = Nothing
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Convert.ToString turns Nothing or DBNull into an empty string, so blank names get no
        ' suffix. The suffix is built from Value, not from the previous Text.
        If Not String.IsNullOrWhiteSpace(Convert.ToString(Me.KyakuName.Value)) Then
            Me.KyakuName.Text = CStr(Me.KyakuName.Value) & " 様"
        End If
    End Sub

    Private Sub GroupHeader4_Format(sender As Object, e As EventArgs) Handles GroupHeader4.Format
        Dim tenpoCode As Integer
        ' A failed parse leaves tenpoCode at 0, so an empty or non-numeric Tenpo looks for
        ' ReportOrderSlip_0.bmp. A value of "0012" gives ReportOrderSlip_12.bmp.
        Integer.TryParse(Convert.ToString(Me.Tenpo.Value), tenpoCode)
        Dim strPicture As String
        strPicture = String.Format("ReportOrderSlip_{0}.bmp", tenpoCode)

        ' The previous group's image is released, so its file does not stay open.
        If Me.Picture2.Image IsNot Nothing Then Me.Picture2.Image.Dispose()
        ' When the file is missing, setting Nothing keeps the just-disposed image from staying
        ' attached to Picture2.
        If System.IO.File.Exists(strPicture) Then
            Me.Picture2.Image = Image.FromFile(strPicture)
        Else
            Me.Picture2.Image = Nothing
        End If
    End Sub

End Class
