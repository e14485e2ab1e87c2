Imports clsQFLA
Imports SolvaRo

''' <summary>The rules that the slip builders rest on: amounts, lookups that find nothing, texts.</summary>
Public Class SlipRuleTests

    ''' <summary>
    ''' The quantity is 3, so the line amount is three times the unit amount: with kind 1 the unit
    ''' is 1100 and 1100 × 3 = 3300. Kind 5 yields 0 for both amounts.
    ''' </summary>
    <Theory>
    <InlineData(0, 1000, 3000)>
    <InlineData(1, 1100, 3300)>
    <InlineData(2, 1000, 3000)>
    <InlineData(5, 0, 0)>
    Public Sub DeliverySlipPicksUnitAndLineAmountsByTaxKind(taxKubn As Integer, urkin As Decimal, urkei As Decimal)
        Dim row = New DeliverySlip(Order(1001, Goods(1, 1, "品", 3, taxKubn)), CommDB).Data.Single()
        Assert.Equal(urkin, row.Urkin)
        Assert.Equal(urkei, row.Urkei)
    End Sub

    ''' <summary>
    ''' A return-instruction line whose total is 0 produces no row at all, so Count is 0 rather than
    ''' one row showing zero.
    ''' </summary>
    <Fact>
    Public Sub DeliverySlipDropsReturnLinesWithAZeroTotal()
        Dim returnLine = Goods(1, 1, "返品", 2)
        returnLine.MeisaiKubn = MeisaiKubn.Henpinsiji
        returnLine.decURKES = 0
        Assert.Equal(0, New DeliverySlip(Order(1001, returnLine), CommDB).Count)
    End Sub

    ''' <summary>
    ''' Codes 99, 999 and 9999 find no master rows. The builders differ in how they show a missing
    ''' value: some leave Nothing, some give "", and the tax kind becomes -1. Tests that compare
    ''' these fields must keep that distinction.
    ''' </summary>
    <Fact>
    Public Sub MasterRowsThatAreNotFoundLeaveNamesBlank()
        Dim line = Goods(1, 1, "品", 1)
        line.MeisaiKubn = MeisaiKubn.Henpinsiji : line.intBUMON = 99
        line.intHDATE = 20240318 : line.intHKUBN = 1 : line.intTKUBN = 1 : line.intSIIRE = 999
        Dim denp = Order(9999, line)
        denp.ReceiveTanto = 99 : denp.Tanto = 99 : denp.Tenpo = 99

        Dim delivery = New DeliverySlip(denp, CommDB).Data.Single()
        Assert.Equal(-1, delivery.KmfTaxKubn)
        Assert.Null(delivery.KyakuName)
        Assert.Equal("", delivery.TantoName)
        Assert.Equal("", delivery.SyohnNm)

        line.MeisaiKubn = MeisaiKubn.Genpin
        Dim orderRow = New OrderSlip(denp, CommDB).Data.Single()
        Assert.Equal({"", "", ""}, {orderRow.SiireName, orderRow.KyakuName, orderRow.TantoName})
        Dim direct = New DirectOrderSlip(denp, CommDB).Data.Single()
        Assert.Equal("", direct.SiireName)
        Assert.Null(direct.TenpoName)
        Dim shipment = New ShipmentSlip(denp, CommDB).Data.Single()
        Assert.Null(shipment.TenpoName)
        Assert.Equal("", shipment.TantoName)
    End Sub

    ''' <summary>
    ''' Sender 2 exists but has a blank second name, and sender 99 is not found. Both cases give the
    ''' same empty label.
    ''' </summary>
    <Fact>
    Public Sub SenderLabelIsBlankWhenTheSecondNameIsBlankOrMissing()
        Dim slip = Sale(SaleLine("品", 1, 100))
        slip.Tender = 2
        Assert.Equal("", New DeliverySlip(slip, CommDB).Data.Single().Tender)
        slip.Tender = 99
        Assert.Equal("", New DeliverySlip(slip, CommDB).Data.Single().Tender)
    End Sub

    ''' <summary>
    ''' A second memo of only whitespace counts as absent, so no line break is added after the first
    ''' memo.
    ''' </summary>
    <Fact>
    Public Sub SaleMemoGetsNoLineBreakWithoutASecondMemo()
        Dim slip = Sale(SaleLine("品", 1, 100))
        slip.Memo2 = " "
        Assert.Equal("検品済 ", New DeliverySlip(slip, CommDB).Data.Single().TotalMemo)
    End Sub

    ''' <summary>
    ''' When the open-price flag is "1", both the delivery and shipment builders put fixed text in
    ''' place of the list price.
    ''' </summary>
    <Fact>
    Public Sub OpenPriceFlagReplacesTheListPrice()
        Dim line = Goods(1, 1, "品", 1)
        line.strOPEN1 = "1"
        Assert.Equal("オープン", New DeliverySlip(Order(1001, line), CommDB).Data.Single().Teika)
        Assert.Equal("オープン", New ShipmentSlip(Order(1001, line), CommDB).Data.Single().Teika)
    End Sub

    ''' <summary>
    ''' Due-time code 7 matches no entry, and both the order and direct-order builders turn that
    ''' into "" rather than failing.
    ''' </summary>
    <Fact>
    Public Sub DueTimeCodeThatIsNotFoundGivesEmptyText()
        Dim line = Goods(1, 1, "品", 1)
        line.intHDATE = 20240318 : line.intHKUBN = 1 : line.intTKUBN = 1
        line.intNODATE = 20240320 : line.intTTIME = 7
        Dim denp = Order(1001, line)
        Assert.Equal("", New OrderSlip(denp, CommDB).Data.Single().NokiSitei)
        Assert.Equal("", New DirectOrderSlip(denp, CommDB).Data.Single().NokiSitei)
    End Sub

    ''' <summary>
    ''' Month 13 is no calendar date, so constructing the builder throws. ThrowsAny also accepts
    ''' exception types derived from InvalidCastException.
    ''' </summary>
    <Fact>
    Public Sub SlipDateThatIsNoCalendarDateFailsTheSlip()
        Dim line = Goods(1, 1, "品", 1)
        line.intHDATE = 20241341 : line.intHKUBN = 1
        Assert.ThrowsAny(Of InvalidCastException)(Function() New OrderSlip(Order(1001, line), CommDB))
    End Sub

    ''' <summary>
    ''' A sale built without a receive sequence gets an empty mark.
    ''' </summary>
    <Fact>
    Public Sub HandwrittenMarkNeedsAReceiveSequence()
        Dim row = New UnificationSlip(Sale(SaleLine("品", 1, 100)), CommDB).Data.Single()
        Assert.Equal("", row.Mark)
    End Sub

    ''' <summary>
    ''' The amount is parsed with the invariant culture so "." is the decimal point on any machine.
    ''' 1234.05 splits into 1234 and "05", while a whole amount leaves the fraction as Nothing, not
    ''' "".
    ''' </summary>
    <Theory>
    <InlineData("1234.05", 1234, "05")>
    <InlineData("1234", 1234, Nothing)>
    Public Sub UnificationAmountSplitsIntoWholeAndFraction(amount As String, whole As Decimal, fraction As String)
        Dim row = New UnificationSlip(Sale(SaleLine("品", 1, Decimal.Parse(amount, Globalization.CultureInfo.InvariantCulture))), CommDB).Data.Single()
        Assert.Equal(whole, row.Urkin)
        Assert.Equal(fraction, row.UrkinDecimal)
    End Sub

End Class
