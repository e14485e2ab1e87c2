Imports clsQFLA
Imports SolvaRo

''' <summary>The reports run over the slip builders' rows, as the order-entry program joins them.</summary>
Public Class ReportTests

    ''' <summary>An order of 13 goods lines and a comment: 14 rows, ten to a delivery slip page.</summary>
    Private Shared Function LongOrder(kyaku As Long) As JucyuDenp
        ' Inserting at index 11 puts the comment after 品11. That gives 14 rows: 品1 to 品10 fill
        ' page one, and page two holds 品11, the comment, 品12 and 品13.
        Dim lines = Enumerable.Range(1, 13).Select(Function(i) Goods(1, i, "品" & i, 1)).ToList()
        lines.Insert(11, Comment(1, 99, "※取扱注意"))
        Return Order(kyaku, lines.ToArray())
    End Function

    ''' <summary>
    ''' Run is synchronous, so the pages exist when it returns; amountVisible defaults to showing
    ''' amounts.
    ''' </summary>
    Private Shared Function DeliveryPages(denp As JucyuDenp, Optional amountVisible As Boolean = True) As List(Of GrapeCity.ActiveReports.Document.Section.Page)
        Dim report As New ReportDeliverySlip()
        report.DataSource = New DeliverySlip(denp, CommDB).Data
        report.AmountVisible = amountVisible
        report.Run()
        Return report.Document.Pages
    End Function

    <Fact>
    Public Sub DeliverySlipRunsOverTwoPagesCarryingTotalsToTheLast()
        ' Page one shows "次頁へ" where the total would be and leaves the fare blank. Totals appear
        ' only on the last page.
        Dim pages = DeliveryPages(LongOrder(1001))

        Assert.Equal(2, pages.Count)
        Assert.Equal({"サンプル商店 様"}, pages(0).TextOf("KyakuName"))
        Assert.Equal({"2024年03月15日"}, pages(0).TextOf("TextBox7"))
        Assert.Equal({"次頁へ"}, pages(0).TextOf("TotalAmount"))
        Assert.Equal({""}, pages(0).TextOf("Fare"))
        ' 800 is the sum of the order's fares, 500 + 300. The subtotal 10,000 and tax 1,000 come
        ' from decKEI and decZEI, which are the same on every line rather than summed over 13
        ' lines. The total 11,000 is 10,000 + 1,000, and the fare is not added into it.
        Assert.Equal({"800"}, pages(1).TextOf("Fare"))
        Assert.Equal({"10,000"}, pages(1).TextOf("SubtotalAmount"))
        Assert.Equal({"1,000"}, pages(1).TextOf("ExcludingTax"))
        Assert.Equal({"11,000"}, pages(1).TextOf("TotalAmount"))
        Assert.Equal({"午前着希望"}, pages(1).TextOf("TotalMemo"))
        ' The page count is printed only when there is more than one page; the next test checks
        ' the one-page case.
        Assert.Equal({"2 / 2"}, pages(1).TextOf("ReportInfo3"))
        ' Page two holds goods 11, 12, 13 and the comment; the comment shows no amounts.
        Assert.Equal({"品11", "※取扱注意", "品12", "品13"}, pages(1).TextOf("TextBox11"))
        ' Three amounts for three goods lines: the comment row has no Urkin text.
        Assert.Equal({"1,000", "1,000", "1,000"}, pages(1).TextOf("Urkin"))
    End Sub

    <Fact>
    Public Sub DeliverySlipOfOnePageShowsNoPageCount()
        Dim pages = DeliveryPages(Order(1001, Goods(1, 1, "品", 1)))
        Assert.Single(pages)
        Assert.Empty(pages(0).TextOf("ReportInfo3"))
        Assert.Equal({"11,000"}, pages(0).TextOf("TotalAmount"))
    End Sub

    <Fact>
    Public Sub DeliverySlipWithoutAmountsHidesEveryAmountColumn()
        ' With amounts hidden, each amount field yields no text at all rather than an empty
        ' string, while the order memo still prints.
        Dim page = DeliveryPages(Order(1001, Goods(1, 1, "品", 1)), amountVisible:=False).Single()
        For Each name In {"Urkin", "Urkei", "Fare", "SubtotalAmount", "ExcludingTax", "TotalAmount"}
            Assert.Empty(page.TextOf(name))
        Next
        Assert.Equal({"午前着希望"}, page.TextOf("TotalMemo"))
    End Sub

    <Fact>
    Public Sub DeliverySlipForATaxExemptCustomerLeavesTaxAndTotalBlank()
        ' Customer 1002 leaves tax and total as empty strings while the subtotal still prints.
        Dim page = DeliveryPages(Order(1002, Goods(1, 1, "品", 1))).Single()
        Assert.Equal({"非課税会 様"}, page.TextOf("KyakuName"))
        Assert.Equal({"10,000"}, page.TextOf("SubtotalAmount"))
        Assert.Equal({""}, page.TextOf("ExcludingTax"))
        Assert.Equal({""}, page.TextOf("TotalAmount"))
    End Sub

    <Fact>
    Public Sub DeliverySlipFromASaleShowsItsSenderLabelAndBothMemos()
        Dim report As New ReportDeliverySlip()
        report.DataSource = New DeliverySlip(Sale(SaleLine("シャツ", 3, 1200)), CommDB).Data
        report.Run()
        Dim page = report.Document.Pages.Single()

        ' From a sale, the total 3,960 is decKEI 3600 + decZEI 360. Memo1 and Memo2 are joined
        ' with a newline.
        Assert.Equal({"(G)"}, page.TextOf("TextBox23"))
        Assert.Equal({"現金"}, page.TextOf("TextBox8"))
        Assert.Equal({"検品済" & Environment.NewLine & "至急"}, page.TextOf("TotalMemo"))
        Assert.Equal({"3,960"}, page.TextOf("TotalAmount"))
    End Sub

    ''' <summary>
    ''' The line with intDENP 5002 goes to a page of its own, so each slip number gets its own page
    ''' and totals. Page one: quantity 3 + 1 = 4; amount 3 × 1234.5 + 2000 = 5703.5, shown as 5704.
    ''' The unit price column shows 1234 with its fraction dropped. Page two: 2 × 300 = 600.
    ''' </summary>
    <Fact>
    Public Sub UnificationSlipPrintsEachSlipOnItsPageWithItsOwnTotals()
        Dim second = SaleLine("靴下", 2, 300)
        second.intDENP = 5002
        Dim slip = Sale(SaleLine("シャツ", 3, 1234.5D), SaleLine("帽子", 1, 2000), second)
        slip.ReceiveSeqNo = 4
        Dim report As New ReportUnificationSlip()
        report.DataSource = New UnificationSlip(slip, CommDB).Data
        report.Run()
        Dim pages = report.Document.Pages

        Assert.Equal(2, pages.Count)
        Assert.Equal({"0123－045"}, pages(0).TextOf("TextBox3"))
        Assert.Equal({"4"}, pages(0).TextOf("TotalKosu"))
        Assert.Equal({"5704"}, pages(0).TextOf("TotalDkei"))
        Assert.Equal({"*手書き*"}, pages(0).TextOf("Mark"))
        Assert.Equal({"1234", "2000"}, pages(0).TextOf("TextBox14"))
        Assert.Equal({"5", ""}, pages(0).TextOf("TextBox23"))
        Assert.Equal({"2"}, pages(1).TextOf("TotalKosu"))
        Assert.Equal({"600"}, pages(1).TextOf("TotalDkei"))
    End Sub

    ''' <summary>
    ''' With customer 1002 the store code field comes out as an empty string, with no lone dash.
    ''' </summary>
    <Fact>
    Public Sub UnificationSlipTrimsTheDashOfAMissingStoreCode()
        Dim customer = SaleLine("品", 1, 100)
        Dim slip = Sale(customer)
        slip.Kyaku = 1002
        Dim report As New ReportUnificationSlip()
        report.DataSource = New UnificationSlip(slip, CommDB).Data
        report.Run()
        Assert.Equal({""}, report.Document.Pages.Single().TextOf("TextBox3"))
    End Sub

    ''' <summary>
    ''' The temp name includes a GUID, so runs never share a file. Pages follow report order: the
    ''' delivery slip's two 8.27-inch-wide pages, then the unification slip's 10.98-inch page.
    ''' </summary>
    <Fact>
    Public Sub PrintToPdfPutsThePagesOfAllReportsInOneFileInOrder()
        Dim delivery As New ReportDeliverySlip()
        delivery.DataSource = New DeliverySlip(LongOrder(1001), CommDB).Data
        Dim unification As New ReportUnificationSlip()
        unification.DataSource = New UnificationSlip(Sale(SaleLine("シャツ", 3, 1200)), CommDB).Data
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "SolvaRo-" & Guid.NewGuid().ToString() & ".pdf")

        Call New RptPrint({delivery, unification}).PrintToPdf(file)

        Using pdf = PdfSharp.Pdf.IO.PdfReader.Open(file, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Assert.Equal({8.27, 8.27, 10.98}, pdf.Pages.Cast(Of PdfSharp.Pdf.PdfPage)().Select(Function(p) Math.Round(p.Width.Inch, 2)))
        End Using
        IO.File.Delete(file)
    End Sub

End Class
