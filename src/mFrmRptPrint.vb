' Preview and print window for one or more ActiveReports section reports, merged into a single
' document shown in Viewer1. OnLoad starts a background thread whose only job is to marshal
' subCreateRun back onto the viewer's UI thread, so Reports and Resolution need to be set before
' the form loads. OnInvalidated resizes the form and viewer from the screen-check class on every
' invalidation, and OnShown adds the print and close buttons to the viewer toolbar. Both the
' toolbar button and F9 lead to subPRINT_Go, which closes the form after a confirmed print.
Imports GrapeCity.ActiveReports
Imports cls画面

Public Class mFrmRptPrint
    ''' <summary>
    ''' Reports are run in enumeration order, and the first one's document receives the pages of all
    ''' later reports.
    ''' </summary>
    Public Property Reports() As IEnumerable(Of SectionReport)
    ''' <summary>
    ''' Passed to the screen-check class on every invalidation to choose the form and viewer sizes.
    ''' </summary>
    Public Property Resolution() As Integer


    'フォーム
    Public Sub New()
        Me.InitializeComponent()
        With Me
            .Text = ""
            .SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
            .KeyPreview = True            'キーイベントをフォームで受け取る
        End With
    End Sub
    Protected WithEvents btn1 As New Windows.Forms.ToolStripButton("F1 終了")
    Protected WithEvents btn2 As New Windows.Forms.ToolStripButton("F9 印刷")

    '--2014/08/08 add----------------------------------
    Protected Overrides Sub OnInvalidated(e As System.Windows.Forms.InvalidateEventArgs)
        ' Runs on every invalidation, so the layout is recomputed each time. PintStartPosition 0
        ' centres the form, 1 pins it to the top-left corner, and any other value leaves the
        ' position unchanged.
        Dim clsG As New cls画面.mcls画面
        clsG.Pint画面解像度 = Resolution
        clsG.sub画面Check()

        Select Case (clsG.PintStartPosition)
            Case 0
                Me.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
            Case 1
                Me.StartPosition = Windows.Forms.FormStartPosition.Manual
                Me.Location = New System.Drawing.Point(0, 0)
        End Select

        Me.Size = New System.Drawing.Size(clsG.PintFrmWidth, clsG.PintFrmHeight)
        Me.Viewer1.Height = clsG.PintVewHeight
        Me.Viewer1.Width = clsG.PintVewWidth
        Me.Viewer1.ReportViewer.Zoom = -2
        clsG = Nothing

        MyBase.OnInvalidated(e)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ' The STA apartment must be set before Start for a thread that works with UI components.
        ' IsBackground keeps this thread from holding the process open.
        Dim th As System.Threading.Thread = New System.Threading.Thread(AddressOf Thread1)
        th.IsBackground = True
        th.SetApartmentState(System.Threading.ApartmentState.STA)
        th.Start()
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
        With Me
            .StartPosition = Windows.Forms.FormStartPosition.CenterScreen
            .MaximizeBox = False
            .MinimizeBox = False
            .FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            .BringToFront()
        End With
        AddToolbarButton()
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        Call MyBase.OnKeyDown(e)
        If (e.KeyCode = Keys.F1) Then
            Me.Close()

        ElseIf (e.KeyCode = Keys.F9) Then
            Call subPRINT_Go()
        End If
    End Sub
    '--2014/08/08 add----------------------------------

    ''' <summary>レポートをコントロールに設定する際にデリゲートを利用する</summary>
    Protected Delegate Sub CreatereportDelegate()

    Protected Sub Thread1()
        ' Invoke blocks this worker until subCreateRun finishes, so report generation itself runs
        ' on the UI thread.
        Me.Viewer1.Invoke(New CreatereportDelegate(AddressOf subCreateRun))
    End Sub

    Protected Sub subCreateRun()

        If (Me.Reports Is Nothing) = False Then
            Dim report As SectionReport = Nothing
            ' The first report is run and kept; each later report is run on its own and its pages
            ' are appended, so the viewer shows one continuous document.
            For Each sr In Me.Reports
                If report Is Nothing Then
                    report = sr
                    Call report.Run(False)
                Else
                    Call sr.Run(False)
                    Call report.Document.Pages.AddRange(sr.Document.Pages)
                End If
            Next
            Me.Viewer1.Document = report.Document
        End If
    End Sub

    Protected Overridable Sub AddToolbarButton()
        ' Overridable so derived forms can change the buttons; print is added before close.
        Dim toolStrip As System.Windows.Forms.ToolStrip = Me.Viewer1.Toolbar.ToolStrip

        toolStrip.Items.Add(Me.btn2)
        toolStrip.Items.Add(Me.btn1)
    End Sub

    Private Sub btn2_Click(sender As Object, e As System.EventArgs) Handles btn2.Click
        '印刷処理
        Call subPRINT_Go()
    End Sub

    Private Sub btn1_Click(sender As Object, e As System.EventArgs) Handles btn1.Click
        Me.Close()
    End Sub

    Protected Sub subPRINT_Go()
        Me.Refresh()

        Dim dlgPrint = New System.Windows.Forms.PrintDialog()
        ' Takes the printer from the merged document, so the dialog edits the same printer
        ' settings that Print uses below.
        dlgPrint.Document = Me.Viewer1.Document.Printer
        dlgPrint.AllowPrintToFile = False
        ' For multi-page documents, the dialog opens with pages 1 through the last page
        ' preselected so the user can narrow the range; a single-page document prints whole.
        If Me.Viewer1.Document.Pages.Count > 1 Then
            dlgPrint.AllowSomePages = True
            dlgPrint.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages
            dlgPrint.PrinterSettings.FromPage = 1
            dlgPrint.PrinterSettings.ToPage = Me.Viewer1.Document.Pages.Count
        End If
        If dlgPrint.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Me.Refresh()
            Call GrapeCity.ActiveReports.PrintExtension.Print(Me.Viewer1.Document, False, False, False)
            Me.Cursor = System.Windows.Forms.Cursors.Default
            dlgPrint = Nothing

            ' The form closes only after the user confirms and printing returns; cancelling keeps
            ' the preview open.
            Me.Close()
        End If
        dlgPrint = Nothing
    End Sub
End Class
