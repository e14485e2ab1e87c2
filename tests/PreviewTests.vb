Imports System.Windows.Forms
Imports SolvaRo

''' <summary>The preview window as RptPrint.Preview opens it (run under Xvfb).</summary>
Public Class PreviewTests

    ''' <summary>The preview form, driven by the test once it has shown its pages.</summary>
    Private Class DrivenPreview
        Inherits mFrmRptPrint

        ''' <summary>
        ''' Pages and Buttons are copied again on every step tick once the viewer has a document.
        ''' The assertions made after Preview returns therefore see the last state before the form
        ''' closed.
        ''' </summary>
        Public Pages As Integer
        Public Buttons As New List(Of String)()
        ''' <summary>
        ''' Set as soon as the dialog timer finds any form other than this one, before that form is
        ''' answered.
        ''' </summary>
        Public OtherWindowClosed As Boolean
        ''' <summary>How the next print dialog is answered: Cancel, or OK with the printer "PDF".</summary>
        Public DialogAnswer As DialogResult = DialogResult.Cancel
        ''' <summary>
        ''' One step is dequeued per 300 ms tick, and only after the viewer holds a document. A key
        ''' that ends in closing the form therefore needs no further steps after it.
        ''' </summary>
        Public ReadOnly Steps As New Queue(Of Action(Of DrivenPreview))()
        ''' <summary>
        ''' WinForms timers tick on the UI thread and keep firing while a modal dialog runs its own
        ''' message loop. That is how dialogTimer can answer a dialog that F9 opened.
        ''' </summary>
        Private WithEvents stepTimer As New Timer With {.Interval = 300}
        Private WithEvents dialogTimer As New Timer With {.Interval = 300}

        ''' <summary>
        ''' The timers start only once the form is shown, so no step runs before the viewer exists
        ''' on screen.
        ''' </summary>
        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            stepTimer.Start()
            dialogTimer.Start()
        End Sub

        ''' <summary>
        ''' Both timers stop before the base close runs, so no tick touches a closed form.
        ''' </summary>
        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            stepTimer.Stop()
            dialogTimer.Stop()
            MyBase.OnFormClosed(e)
        End Sub

        ''' <summary>A modal dialog of the form's own (the print dialog) is answered with Cancel.</summary>
        Private Sub dialogTimer_Tick(sender As Object, e As EventArgs) Handles dialogTimer.Tick
            ' ToList copies the open forms first, because answering a dialog closes it and changes
            ' Application.OpenForms during the loop.
            For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Me).ToList()
                OtherWindowClosed = True
                If DialogAnswer = DialogResult.Cancel Then
                    other.DialogResult = DialogResult.Cancel
                Else
                    ' AllControls walks the dialog depth-first, and the first ComboBox found is
                    ' taken as the printer list.
                    Dim printers = AllControls(other).OfType(Of ComboBox)().First()
                    printers.SelectedItem = "PDF"
                    AllControls(other).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End If
            Next
        End Sub

        Private Sub stepTimer_Tick(sender As Object, e As EventArgs) Handles stepTimer.Tick
            ' Until the report has been loaded into the viewer, there are no pages to count and no
            ' step may run.
            If Viewer1.Document Is Nothing Then Return
            Pages = Viewer1.Document.Pages.Count
            ' For the preview these texts are expected to be "F9 印刷" and "F1 終了", in toolbar
            ' order.
            Buttons = Viewer1.Toolbar.ToolStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToList()
            If Steps.Count > 0 Then Steps.Dequeue()(Me)
        End Sub

        ''' <summary>
        ''' Pre-order walk: each control is followed by all of its descendants, recursively.
        ''' </summary>
        Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
            Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
        End Function

        ''' <summary>
        ''' Calls OnKeyDown directly, as though the key reached the form, without sending real
        ''' input.
        ''' </summary>
        Public Sub Press(key As Keys)
            OnKeyDown(New KeyEventArgs(key))
        End Sub
    End Class

    ''' <summary>
    ''' Two one-page slips give two pages in one viewer. A cancelled print dialog leaves the form
    ''' visible, and F1 then closes it, which lets Preview return.
    ''' </summary>
    <Fact>
    Public Sub PreviewShowsThePagesOfAllReportsAndClosesOnF1AfterACancelledF9()
        Dim delivery As New ReportDeliverySlip()
        delivery.DataSource = New DeliverySlip(Order(1001, Goods(1, 1, "品", 1)), CommDB).Data
        Dim unification As New ReportUnificationSlip()
        unification.DataSource = New UnificationSlip(Sale(SaleLine("シャツ", 3, 1200)), CommDB).Data
        Dim form As New DrivenPreview()
        Dim stillOpenAfterCancel As Boolean
        form.Steps.Enqueue(Sub(f) f.Press(Keys.F9))
        form.Steps.Enqueue(Sub(f) stillOpenAfterCancel = f.Visible)
        form.Steps.Enqueue(Sub(f) f.Press(Keys.F1))

        ' The form is handed to RptPrint, so the test keeps a reference to the window that
        ' RptPrint shows.
        Dim preview As New RptPrint({delivery, unification}, form)
        preview.Preview(1280)

        Assert.Equal(2, form.Pages)
        Assert.Equal({"F9 印刷", "F1 終了"}, form.Buttons)
        Assert.True(form.OtherWindowClosed)
        Assert.True(stillOpenAfterCancel)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub PreviewPrintsOnF9ThroughTheDialogAndCloses()
        Dim report As New ReportShipmentSlip()
        report.DataSource = New ShipmentSlip(Order(1001, Goods(1, 1, "品", 1)), CommDB).Data
        Dim form As New DrivenPreview With {.DialogAnswer = DialogResult.OK}
        form.Steps.Enqueue(Sub(f) f.Press(Keys.F9))
        ' Counting first means PDFs from earlier tests don't count; the wait fails if more than
        ' one new file appears.
        Dim before = PrintTests.PrintedFiles()

        Call New RptPrint(report, form).Preview(800)

        Assert.True(form.OtherWindowClosed)
        Assert.False(form.Visible)
        Assert.True(PrintTests.WaitForPrintedFiles(before + 1))
    End Sub

End Class
