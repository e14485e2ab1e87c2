Imports clsQFLA
Imports SolvaRo

''' <summary>The five slip builders over an order or a sale and the master data file.</summary>
Public Class SlipBuilderTests

    ''' <summary>
    ''' Five lines go in and three rows come out. The zero-quantity goods line and the Kakko1 line
    ''' are dropped, and the return line shows the name 返品調整 instead of its own strSNM.
    ''' </summary>
    <Fact>
    Public Sub DeliverySlipFromOrderKeepsPrintableLinesWithMasterData()
        Dim returnLine = Goods(1, 3, "返品", 2)
        returnLine.MeisaiKubn = MeisaiKubn.Henpinsiji
        returnLine.intBUMON = 5
        Dim denp = Order(1001, Goods(1, 1, "ボールペン", 3), Goods(1, 2, "数量なし", 0), returnLine,
                         Comment(1, 4, "※取扱注意"), New JucyuDetail With {.MeisaiKubn = MeisaiKubn.Kakko1, .decKOSU = 1})

        Dim rows = New DeliverySlip(denp, CommDB).Data

        Assert.Equal({"ボールペン", "返品調整", "※取扱注意"}, rows.Select(Function(r) r.SyohnNm))
        Dim first = rows(0)
        Assert.Equal("サンプル商店", first.KyakuName)
        Assert.Equal("東京都千代田区1-2-3ビル4F", first.Addr)
        Assert.Equal(1, first.KmfTaxKubn)
        Assert.Equal("山田太郎", first.TantoName)
        Assert.Equal("(U)", first.Tender)
        Assert.Equal("掛売", first.Kubn)
        ' The list price 12345 comes back as text with a thousands separator.
        Assert.Equal("12,345", first.Teika)
        ' Every row carries the slip-level values: fare 500 + 300 = 800 and total decKEI + decZEI
        ' = 11000.
        Assert.Equal(800D, first.Fare)
        Assert.Equal(11000D, first.TotalAmount)
        Assert.Equal("午前着希望", first.TotalMemo)
        ' The return row's unit price is 0, yet its line amount is Goods' decURKEN, 1000 × 2 =
        ' 2000.
        Assert.Equal(0D, rows(1).Urkin)
        Assert.Equal(2000D, rows(1).Urkei)
        Assert.Equal(CInt(MeisaiKubn.Denpcmt), rows(2).MeisaiKubn)
    End Sub

    <Fact>
    Public Sub DeliverySlipFromSaleTakesSenderLabelRegisterAndBothMemos()
        Dim rows = New DeliverySlip(Sale(SaleLine("シャツ", 3, 1200)), CommDB).Data

        ' A one-line sale gives exactly one row; Denp and RegNo come from the line's intDENP 5001
        ' and intREGNO 3.
        Dim row = Assert.Single(rows)
        Assert.Equal("(G)", row.Tender)
        Assert.Equal(3, row.RegNo)
        Assert.Equal(5001L, row.Denp)
        Assert.Equal("現金", row.Kubn)
        Assert.Equal("検品済" & Environment.NewLine & "至急", row.TotalMemo)
    End Sub

    ''' <summary>
    ''' Only lines with intHKUBN 1 are kept, so notOrdered is dropped while the comment with
    ''' intHKUBN 1 stays last. The input lists late before early but the output puts early first, so
    ''' rows are reordered rather than kept in input order.
    ''' </summary>
    <Fact>
    Public Sub OrderSlipKeepsOrderedGoodsSortedWithSupplierAndDueTexts()
        Dim late = Goods(7, 2, "後", 1)
        late.intHDATE = 20240320 : late.intHKUBN = 1 : late.intSIIRE = 400 : late.intHADENP = 9
        Dim early = Goods(7, 1, "先", 2)
        early.intHDATE = 20240318 : early.intHKUBN = 1 : early.intSIIRE = 300 : early.intHADENP = 123
        early.intNODATE = 20241231 : early.intTTIME = 2
        Dim notOrdered = Goods(7, 3, "未発注", 1)
        Dim misc = Comment(7, 4, "梱包手数料")
        misc.intHDATE = 20240320 : misc.intHKUBN = 1 : misc.intSIIRE = 400 : misc.intHADENP = 9 : misc.decKOSU = 1

        Dim rows = New OrderSlip(Order(1001, late, early, notOrdered, misc), CommDB).Data

        Assert.Equal({"先", "後", "梱包手数料"}, rows.Select(Function(r) r.SyohnNm))
        Dim first = rows(0)
        Assert.Equal("H-00000123", first.PlaceDenp)
        Assert.Equal("東洋物産", first.SiireName)
        Assert.Equal({2024, 3, 18}, {first.YY, first.MM, first.DD})
        ' intNODATE 20241231 becomes "12/31"; the late line has no intNODATE, so its NokiMMDD
        ' stays Nothing.
        Assert.Equal("12/31", first.NokiMMDD)
        Assert.Equal("午前中", first.NokiSitei)
        Assert.Equal("J-00000007-00001", first.ReceiveDenpGyo)
        Assert.Equal("サンプル商店", first.KyakuName)
        Assert.Equal("鈴木花子", first.TantoName)
        Assert.Null(rows(1).NokiMMDD)
    End Sub

    ''' <summary>
    ''' Only the line with intTKUBN 1 is kept, and its slip number 1234 forms the "J-" number.
    ''' </summary>
    <Fact>
    Public Sub DirectOrderSlipKeepsDirectGoodsWithStoreRequesterAndDeliveryAddress()
        Dim line = Goods(1234, 1, "花束", 1)
        line.intTKUBN = 1 : line.intSIIRE = 300 : line.intNODATE = 20240402
        line.strNH_NM = "届先様" : line.strNH_ADDR1 = "A" : line.strNH_ADDR2 = "" : line.strNH_ADDR3 = "C"
        line.strIR_NM = "依頼者"
        Dim rows = New DirectOrderSlip(Order(1001, line, Goods(1234, 2, "店渡し", 1)), CommDB).Data

        Dim row = Assert.Single(rows)
        Assert.Equal("J-00001234", row.PlaceDenp)
        ' The three delivery address parts are joined with newlines, and the empty middle part
        ' still leaves its blank line. The comparison normalises newlines first.
        Assert.Equal("A" & vbCrLf & vbCrLf & "C", row.NohinKyakuAddr.Replace(Environment.NewLine, vbCrLf))
        Assert.Equal("依頼者", row.IraiKyakuName)
        Assert.Equal("本店", row.TenpoName)
        Assert.Equal("03-5555-6667", row.TenpoFax)
        ' Date parts come back as strings, so 20240402 gives "2024", "04", "02" with zero padding
        ' kept.
        Assert.Equal({"2024", "04", "02"}, {row.NokiYY, row.NokiMM, row.NokiDD})
        Assert.Equal("指定", row.NokiSitei)
        Assert.Equal("東洋物産", row.SiireName)
    End Sub

    ''' <summary>
    ''' The zero-quantity line is dropped. The expense line shows as 返品調整 with quantity 0, and its
    ''' list price text 5,500 matches its decURKES, 1100 × 5.
    ''' </summary>
    <Fact>
    Public Sub ShipmentSlipKeepsGoodsExpenseAndMemoLinesWithMarks()
        Dim ordered = Goods(1, 1, "取寄品", 2)
        ordered.intHKUBN = 1 : ordered.intKUBN = 2 : ordered.intDIKUBN = 1 : ordered.intNODATE = 20240320
        ordered.decHAKOSUU = 4
        Dim expense = Goods(1, 2, "経費", 5, taxKubn:=1)
        expense.MeisaiKubn = MeisaiKubn.KojoKei : expense.intBUMON = 5
        Dim rows = New ShipmentSlip(Order(1001, ordered, Goods(1, 3, "在庫品", 1), expense,
                                          Comment(1, 4, "メモ"), Goods(1, 5, "ゼロ", 0)), CommDB).Data

        Assert.Equal({"取寄品", "在庫品", "返品調整", "メモ"}, rows.Select(Function(r) r.SyohnNm))
        Assert.Equal({"〇", "", "【 予約 】", "【 代引 】", "2024/03/20"},
                     {rows(0).Hacyu, rows(0).ZaikoMark, rows(0).Kubn, rows(0).DaibikiKubn, rows(0).NokiDate})
        ' ZKosu takes decHAKOSUU, 4, not the line quantity 2.
        Assert.Equal(4D, rows(0).ZKosu)
        ' Marks differ by line: the line with intHKUBN 1 gets 〇 under Hacyu and no stock mark,
        ' while the plain stock line gets 〇 as its stock mark.
        Assert.Equal("〇", rows(1).ZaikoMark)
        Assert.Equal("サンプル商店 本店", rows(1).TenpoName)
        ' The month and day come from intS_DATE 20240315.
        Assert.Equal({3, 15}, {rows(1).MM, rows(1).DD})
        Assert.Equal("5,500", rows(2).Teika)
        Assert.Equal(0D, rows(2).Kosu)
        Assert.Equal("午前着希望", rows(3).TotalMemo)
    End Sub

    ''' <summary>
    ''' The comment line is dropped, leaving one row. Denp comes from intNibSeq1, 88, not from the
    ''' line's intDENP.
    ''' </summary>
    <Fact>
    Public Sub UnificationSlipKeepsGoodsWithCodesDatesAndAmountParts()
        Dim memo = SaleLine("メモ", 1, 1)
        memo.MeisaiKubn = MeisaiKubn.Denpcmt
        Dim slip = Sale(SaleLine("シャツ", 3, 1234.567D), memo)
        slip.ReceiveSeqNo = 1
        slip.Details(0).intNibSeq1 = 88

        Dim row = Assert.Single(New UnificationSlip(slip, CommDB).Data)
        Assert.Equal(88L, row.Denp)
        Assert.Equal({"0123", "045", "777"}, {row.UKAICD, row.UTENCD, row.UTORICD})
        ' Dates are cut to yymmdd: SDate 20240401 gives 240401 and DDate 20240328 gives 240328.
        Assert.Equal({"240401", "240328"}, {row.NohinDate, row.HacyuDate})
        Assert.Equal("シャツ" & Environment.NewLine & "規格A", row.SyohnNm)
        ' 1234.567 is split into its whole part, 1234, and two digits of its fraction, "57", with
        ' the third digit dropped, not rounded.
        Assert.Equal(1234D, row.Urkin)
        Assert.Equal("57", row.UrkinDecimal)
        ' TeikaKei is the line's decKEI, 3600, not list price × quantity.
        Assert.Equal(3600D, row.TeikaKei)
        Assert.Equal("*手書き*", row.Mark)
    End Sub

End Class
