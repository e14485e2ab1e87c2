' Stand-in for the section-report engine: lays a report's rows out on pages (groups, new pages,
' repeated group headers, page header and footer), then prints the sections page by page,
' binding each control and firing Format and BeforePrint with page numbers already known.
Imports System.Reflection
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Friend Class ReportEngine

        ''' <summary>A section placed on a page, bound to one row (-1: none).</summary>
        Private Class PlacedSection
            Public Section As Section
            Public Row As Integer
            Public Page As Integer
            Public Y As Single
        End Class

        Private Const Tolerance As Single = 0.005F

        Private ReadOnly report As SectionReport
        Private ReadOnly rows As List(Of Object)
        Private ReadOnly headers As List(Of GroupHeader)
        Private ReadOnly footers As List(Of GroupFooter)
        Private ReadOnly pageHeader As PageHeader
        Private ReadOnly pageFooter As PageFooter
        Private ReadOnly detail As Detail
        Private ReadOnly pageWidth As Single
        Private ReadOnly pageHeight As Single
        ''' <summary>groupOf(g)(row): the instance of group g that the row belongs to.</summary>
        Private ReadOnly groupOf As New List(Of Integer())()
        Private ReadOnly placed As New List(Of PlacedSection)()
        Private pageCount As Integer
        Private y As Single
        Private pageHasContent As Boolean

        Public Sub New(report As SectionReport, rows As List(Of Object))
            Me.report = report
            Me.rows = rows
            headers = report.Sections.OfType(Of GroupHeader)().ToList()
            footers = report.Sections.OfType(Of GroupFooter)().Reverse().ToList()
            pageHeader = report.Sections.OfType(Of PageHeader)().FirstOrDefault()
            pageFooter = report.Sections.OfType(Of PageFooter)().FirstOrDefault()
            detail = report.Sections.OfType(Of Detail)().FirstOrDefault()
            Dim settings = report.PageSettings
            ' The paper kinds the reports name have their own size (mm); others use PaperWidth/PaperHeight.
            Select Case settings.PaperKind
                Case Drawing.Printing.PaperKind.A5
                    pageWidth = 148 / 25.4F : pageHeight = 210 / 25.4F
                Case Drawing.Printing.PaperKind.B5
                    pageWidth = 182 / 25.4F : pageHeight = 257 / 25.4F
                Case Else
                    pageWidth = settings.PaperWidth : pageHeight = settings.PaperHeight
            End Select
            If settings.Orientation = PageOrientation.Landscape AndAlso pageWidth < pageHeight Then
                Dim width = pageWidth
                pageWidth = pageHeight
                pageHeight = width
            End If
        End Sub

        Private ReadOnly Property BodyTop As Single
            Get
                Return report.PageSettings.Margins.Top + If(pageHeader Is Nothing, 0, pageHeader.Height)
            End Get
        End Property

        Private ReadOnly Property BodyBottom As Single
            Get
                Return pageHeight - report.PageSettings.Margins.Bottom - If(pageFooter Is Nothing, 0, pageFooter.Height)
            End Get
        End Property

        Public Function Render() As List(Of Page)
            Layout()
            Dim pages As New List(Of Page)()
            For p As Integer = 0 To pageCount - 1
                Dim page As New Page(pageWidth, pageHeight)
                Dim onPage = placed.Where(Function(i) i.Page = p).ToList()
                Dim firstRow = If(onPage.Count = 0, -1, onPage.First().Row)
                Dim lastRow = If(onPage.Count = 0, -1, onPage.Last().Row)
                If pageHeader IsNot Nothing Then Print(page, New PlacedSection With {.Section = pageHeader, .Row = firstRow, .Page = p, .Y = report.PageSettings.Margins.Top})
                For Each item In onPage
                    Print(page, item)
                Next
                If pageFooter IsNot Nothing Then Print(page, New PlacedSection With {.Section = pageFooter, .Row = lastRow, .Page = p, .Y = BodyBottom})
                pages.Add(page)
            Next
            Return pages
        End Function

        ''' <summary>Places every section on its page; the sections' events have not fired yet.</summary>
        Private Sub Layout()
            For Each header In headers
                groupOf.Add(New Integer(rows.Count - 1) {})
            Next
            StartPage(-1, 0)
            Dim open As Integer = 0
            For r As Integer = 0 To rows.Count - 1
                ' The outermost group whose key changes here; every group inside it starts anew.
                Dim breakAt As Integer = headers.Count
                For g As Integer = 0 To headers.Count - 1
                    If r = 0 OrElse Not Equals(GroupKey(g, r), GroupKey(g, r - 1)) Then
                        breakAt = g
                        Exit For
                    End If
                Next
                For g As Integer = 0 To headers.Count - 1
                    groupOf(g)(r) = If(r = 0, 0, groupOf(g)(r - 1) + If(g >= breakAt, 1, 0))
                Next
                For g As Integer = open - 1 To breakAt Step -1
                    If g < footers.Count Then Place(footers(g), r - 1, False)
                Next
                open = breakAt
                ' A group that starts on a new page takes the groups starting with it along.
                If pageHasContent AndAlso headers.Skip(breakAt).Any(Function(h) h.NewPage = NewPage.Before) Then StartPage(r, breakAt)
                For g As Integer = breakAt To headers.Count - 1
                    Place(headers(g), r, False)
                    open = g + 1
                Next
                If detail IsNot Nothing Then Place(detail, r, False)
            Next
            For g As Integer = open - 1 To 0 Step -1
                If g < footers.Count Then Place(footers(g), rows.Count - 1, False)
            Next
        End Sub

        ''' <summary>Begins a page, repeating the open group headers (those before openGroups) that say so.</summary>
        Private Sub StartPage(row As Integer, openGroups As Integer)
            pageCount += 1
            y = BodyTop
            pageHasContent = False
            For g As Integer = 0 To openGroups - 1
                If headers(g).RepeatStyle <> RepeatStyle.None Then Place(headers(g), row, True)
            Next
        End Sub

        Private Sub Place(section As Section, row As Integer, repeated As Boolean)
            ' A header that the next sections print over takes no room of its own.
            Dim header = TryCast(section, GroupHeader)
            ' Sections keep their designed height in this stub. ActiveReports lets a section with
            ' CanGrow or CanShrink set change its height to fit its controls, so long text can
            ' push later sections down there but not here.
            Dim height = If(header IsNot Nothing AndAlso header.UnderlayNext, 0, section.Height)
            If Not repeated AndAlso pageHasContent AndAlso y + height > BodyBottom + Tolerance Then
                StartPage(row, OpenGroupsAt(section))
            End If
            placed.Add(New PlacedSection With {.Section = section, .Row = row, .Page = pageCount - 1, .Y = y})
            y += height
            If Not repeated AndAlso section.Height > 0 Then pageHasContent = True
        End Sub

        ''' <summary>How many group headers are open while this section prints.</summary>
        Private Function OpenGroupsAt(section As Section) As Integer
            Dim header = TryCast(section, GroupHeader)
            If header IsNot Nothing Then Return headers.IndexOf(header)
            Dim footer = TryCast(section, GroupFooter)
            If footer IsNot Nothing Then Return footers.IndexOf(footer) + 1
            Return headers.Count
        End Function

        Private Function GroupKey(g As Integer, row As Integer) As Object
            Return If(String.IsNullOrEmpty(headers(g).DataField), Nothing, FieldValue(headers(g).DataField, row))
        End Function

        ''' <summary>A row property or report field; "=" joins fields and quoted literals with "+".</summary>
        Private Function FieldValue(dataField As String, row As Integer) As Object
            If dataField.StartsWith("=") Then
                Dim joined As New Text.StringBuilder()
                For Each term In Text.RegularExpressions.Regex.Matches(dataField.Substring(1), """[^""]*""|[^+]+").Cast(Of Text.RegularExpressions.Match)()
                    Dim part = term.Value.Trim()
                    If part.StartsWith("""") Then
                        joined.Append(part.Trim(""""c))
                    ElseIf part.Length > 0 Then
                        joined.Append(FieldValue(part, row))
                    End If
                Next
                Return joined.ToString()
            End If
            If row >= 0 Then
                Dim prop As PropertyInfo = rows(row).GetType().GetProperty(dataField)
                If prop IsNot Nothing Then Return prop.GetValue(rows(row), Nothing)
            End If
            Dim field = report.Fields(dataField)
            Return If(field Is Nothing, Nothing, field.Value)
        End Function

        Private Shared Function FormatValue(value As Object, format As String) As String
            If value Is Nothing Then Return String.Empty
            Dim formattable = TryCast(value, IFormattable)
            If formattable IsNot Nothing AndAlso Not String.IsNullOrEmpty(format) Then Return formattable.ToString(format, Nothing)
            Return value.ToString()
        End Function

        ''' <summary>Binds the section's controls, fires its events and records what it shows.</summary>
        Private Sub Print(page As Page, item As PlacedSection)
            For Each control In item.Section.Controls
                Dim info = TryCast(control, ReportInfo)
                Dim box = TryCast(control, TextBox)
                If info IsNot Nothing Then
                    Dim pages = PageNumbers(info.SummaryGroup, item)
                    info.Text = If(info.FormatString, "{PageNumber}").Replace("{PageNumber}", pages.Number.ToString()).Replace("{PageCount}", pages.Count.ToString())
                ElseIf box IsNot Nothing AndAlso box.SummaryType <> SummaryType.None Then
                    box.Value = Summary(box, item)
                    box.Text = FormatValue(box.Value, box.OutputFormat)
                ElseIf Not String.IsNullOrEmpty(control.DataField) Then
                    control.Value = FieldValue(control.DataField, item.Row)
                    control.Text = FormatValue(control.Value, If(box Is Nothing, Nothing, box.OutputFormat))
                End If
            Next
            ' Format and BeforePrint fire together after every section has been placed on its
            ' page, so nothing Format changes can move a section or start a page. ActiveReports
            ' raises Format before it lays the section out.
            item.Section.OnFormat()
            item.Section.OnBeforePrint()
            If Not item.Section.Visible Then Return
            ' What reaches below the page body is cut off (the page footer lies there).
            Dim bottom = If(item.Section Is pageFooter, pageHeight, BodyBottom + Tolerance)
            For Each control In item.Section.Controls.Where(Function(c) c.Visible AndAlso item.Y + c.Top + c.Height <= bottom)
                page.Items.Add(New PageItem With {
                    .Control = control, .X = report.PageSettings.Margins.Left + control.Left, .Y = item.Y + control.Top,
                    .Text = If(TypeOf control Is Picture OrElse TypeOf control Is Line, Nothing, control.Text),
                    .Style = report.StyleSheet.Resolve("Normal") & ";" & report.StyleSheet.Resolve(control.ClassName) & ";" & control.Style,
                    .Border = New Border With {.TopStyle = control.Border.TopStyle, .BottomStyle = control.Border.BottomStyle,
                                               .LeftStyle = control.Border.LeftStyle, .RightStyle = control.Border.RightStyle},
                    .Padding = control.Padding,
                    .Image = If(TypeOf control Is Picture AndAlso DirectCast(control, Picture).Image IsNot Nothing, New Bitmap(DirectCast(control, Picture).Image), Nothing),
                    .Checked = TypeOf control Is CheckBox AndAlso DirectCast(control, CheckBox).Checked})
            Next
        End Sub

        ''' <summary>
        ''' The item's page number and the page count within the summary group's instance that the
        ''' item belongs to, or within the report.
        ''' </summary>
        Private Function PageNumbers(groupName As String, item As PlacedSection) As (Number As Integer, Count As Integer)
            Dim g = headers.FindIndex(Function(h) h.Name = groupName)
            If g < 0 OrElse item.Row < 0 Then Return (item.Page + 1, pageCount)
            Dim instance = groupOf(g)(item.Row)
            Dim pagesOfGroup = placed.Where(Function(i) i.Row >= 0 AndAlso groupOf(g)(i.Row) = instance).Select(Function(i) i.Page).ToList()
            Return (item.Page - pagesOfGroup.Min() + 1, pagesOfGroup.Max() - pagesOfGroup.Min() + 1)
        End Function

        ''' <summary>
        ''' PageCount: pages of the group (running: this page's number in it). SubTotal: the
        ''' group's rows; PageTotal: this page's rows (running: up to this row); summed or counted.
        ''' </summary>
        Private Function Summary(box As TextBox, item As PlacedSection) As Object
            If box.SummaryType = SummaryType.PageCount Then
                Dim pages = PageNumbers(box.SummaryGroup, item)
                Return If(box.SummaryRunning = SummaryRunning.Group, pages.Number, pages.Count)
            End If
            Dim g = headers.FindIndex(Function(h) h.Name = box.SummaryGroup)
            Dim counted = Enumerable.Range(0, rows.Count).Where(
                Function(r)
                    If box.SummaryRunning = SummaryRunning.Group AndAlso r > item.Row Then Return False
                    If box.SummaryType = SummaryType.PageTotal Then
                        Return placed.Any(Function(i) i.Row = r AndAlso i.Section Is detail AndAlso i.Page = item.Page)
                    End If
                    Return g < 0 OrElse item.Row < 0 OrElse groupOf(g)(r) = groupOf(g)(item.Row)
                End Function).ToList()
            ' Every SummaryFunc other than Count is summed in this stub, unlike ActiveReports,
            ' which also offers averages, minimums, maximums and other functions.
            If box.SummaryFunc = SummaryFunc.Count Then Return counted.Count
            Return counted.Sum(Function(r) Convert.ToDecimal(If(FieldValue(box.DataField, r), 0D)))
        End Function

    End Class

End Namespace
