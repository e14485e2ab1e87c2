Imports clsQFLA
Imports SolvaRo

''' <summary>The order, direct-delivery and shipment slip reports over their builders' rows.</summary>
Public Class SlipReportTests

    ''' <summary>
    ''' Builds one order line with the order date and kind fixed, so that only the supplier and
    ''' order number vary between lines, and both of those decide how rows are grouped.
    ''' </summary>
    Friend Shared Function Ordered(gyo As Integer, siire As Integer, hadenp As Integer) As JucyuDetail
        ' The line number is passed twice and also used in the item name, so each line in a test
        ' is distinct.
        Dim line = Goods(7, gyo, "品" & gyo, gyo)
        line.intHDATE = 20240318 : line.intHKUBN = 1 : line.intSIIRE = siire : line.intHADENP = hadenp
        Return line
    End Function

    ''' <summary>
    ''' Two lines share order number 123 and one has 124, which gives two pages: the first page has
    ''' row numbers 1 and 2, and the second has 1. TextBox1 shows the order number zero-padded to
    ''' eight digits after "H-".
    ''' </summary>
    <Fact>
    Public Sub OrderSlipStartsAPageForEachOrderNumberWithCustomerAndToday()
        Dim report As New ReportOrderSlip()
        report.DataSource = New OrderSlip(Order(1001, Ordered(1, 300, 123), Ordered(2, 300, 123), Ordered(3, 400, 124)), CommDB).Data
        report.Run()
        Dim pages = report.Document.Pages

        Assert.Equal(2, pages.Count)
        Assert.Equal({"東洋物産"}, pages(0).TextOf("TextBox3"))
        Assert.Equal({"H-00000123"}, pages(0).TextOf("TextBox1"))
        ' The customer name appears once per detail row, so the two-row page lists it twice.
        Assert.Equal({"サンプル商店 様", "サンプル商店 様"}, pages(0).TextOf("KyakuName"))
        Assert.Equal({"1", "2"}, pages(0).TextOf("TextBox10"))
        ' The slip date is the day the report runs, not the stored order date, so the expected
        ' value is computed at run time.
        Assert.Equal({Today.ToString("yyyy/MM/dd")}, pages(1).TextOf("TextBox2"))
        Assert.Equal({"H-00000124"}, pages(1).TextOf("TextBox1"))
        Assert.Equal({"1"}, pages(1).TextOf("TextBox21"))
    End Sub

    ''' <summary>
    ''' Each line has its own delivery date and comes out on its own page. Setting a requester name
    ''' checks CheckBox1, and leaving it unset checks CheckBox2.
    ''' </summary>
    <Fact>
    Public Sub DirectOrderSlipTitlesByRequesterAndShowsItsStoreInTheFooter()
        Dim withRequester = Goods(1234, 1, "花束", 1)
        withRequester.intTKUBN = 1 : withRequester.intNODATE = 20240402 : withRequester.strIR_NM = "依頼者"
        withRequester.strNH_NM = "届先"
        Dim withoutRequester = Goods(1234, 2, "花瓶", 1)
        withoutRequester.intTKUBN = 1 : withoutRequester.intNODATE = 20240403
        Dim denp = Order(1001, withRequester, withoutRequester)
        ' The store number selects the phone, fax and address in the footer. The address prints on
        ' two lines joined by Environment.NewLine.
        denp.Tenpo = 2
        Dim report As New ReportDirectOrderSlip()
        report.DataSource = New DirectOrderSlip(denp, CommDB).Data
        report.Run()
        Dim pages = report.Document.Pages

        Assert.Equal(2, pages.Count)
        Assert.Equal({True}, pages(0).CheckedOf("CheckBox1"))
        Assert.Equal({False}, pages(0).CheckedOf("CheckBox2"))
        Assert.Equal({"依頼者 様"}, pages(0).TextOf("IraiKyakuName"))
        Assert.Equal({"届先 様"}, pages(0).TextOf("NohinKyakuName"))
        Assert.Equal({False}, pages(1).CheckedOf("CheckBox1"))
        Assert.Equal({True}, pages(1).CheckedOf("CheckBox2"))
        Assert.Equal({"06-7777-8888"}, pages(1).TextOf("TenpoTel"))
        Assert.Equal({"06-7777-8889"}, pages(1).TextOf("TenpoFax"))
        Assert.Equal({"大阪府大阪市北区" & Environment.NewLine & "8-9"}, pages(1).TextOf("TextBox24"))
    End Sub

    ''' <summary>
    ''' Two separately built slips are concatenated into one data source. Their rows stay apart, so
    ''' each page footer carries its own slip's memo.
    ''' </summary>
    <Fact>
    Public Sub ShipmentSlipStartsAPageForEachSlipWithThatSlipsMemoInTheFooter()
        Dim first = Order(1001, Goods(1, 1, "品1", 1), Goods(1, 2, "品2", 2))
        first.Memo = "一便で配送"
        Dim second = Order(1001, Goods(2, 1, "品3", 1))
        second.Memo = "店頭渡し"
        Dim report As New ReportShipmentSlip()
        report.DataSource = New ShipmentSlip(first, CommDB).Data.Concat(New ShipmentSlip(second, CommDB).Data).ToList()
        report.Run()
        Dim pages = report.Document.Pages

        Assert.Equal(2, pages.Count)
        Assert.Equal({"一便で配送"}, pages(0).TextOf("TotalMemo"))
        Assert.Equal({"店頭渡し"}, pages(1).TextOf("TotalMemo"))
        ' The second page's TextBox1 reads 2, matching the first argument given to that slip's
        ' Goods line.
        Assert.Equal({"2"}, pages(1).TextOf("TextBox1"))
    End Sub

End Class
