Imports clsQFLA

' The reports draw with GDI+, which is not to be shared between threads under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The master data file and small slips that the tests build their rows from.</summary>
Public Module Samples

    ''' <summary>
    ''' Loaded once from masters.xml beside the test binaries and shared by every test that builds a
    ''' slip.
    ''' </summary>
    Public ReadOnly Property CommDB As New clsCommDB.mclsCommDB(
        IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "masters.xml"))

    ''' <summary>
    ''' The unit price is 1000, so decURKEN = 1000 × kosu (kosu 2 gives 2000). decKEI 10000 and
    ''' decZEI 1000 are fixed per line whatever kosu is, which is why every order slip totals 10,000
    ''' + 1,000.
    ''' </summary>
    Public Function Goods(denp As Long, gyo As Integer, name As String, kosu As Decimal, Optional taxKubn As Integer = 0) As JucyuDetail
        Return New JucyuDetail With {.MeisaiKubn = MeisaiKubn.Genpin, .lngDENP = denp, .intGYO = gyo,
            .intS_DATE = 20240315, .intTENPO = 1, .lngKYAKU = 1001, .lngTANTO = 10, .intHSKUBN = 0,
            .intTAXKUBN = taxKubn, .strHINBAN = "HB-" & gyo, .strSNM = name, .strCOLONAME = "黒", .strTANINM = "個",
            .decTEIKA = 12345, .decKOSU = kosu, .decURKIN = 1000, .decURKINS = 1100, .decURKEN = 1000 * kosu,
            .decURKES = 1100 * kosu, .decKEI = 10000, .decZEI = 1000}
    End Function

    ''' <summary>
    ''' A comment line carries its text in strMEMO1 and the same decKEI and decZEI as goods lines,
    ''' so the slip totals don't depend on whether a comment comes first.
    ''' </summary>
    Public Function Comment(denp As Long, gyo As Integer, memo As String) As JucyuDetail
        Return New JucyuDetail With {.MeisaiKubn = MeisaiKubn.Denpcmt, .lngDENP = denp, .intGYO = gyo,
            .intS_DATE = 20240315, .intTENPO = 1, .lngKYAKU = 1001, .strMEMO1 = memo, .decKEI = 10000, .decZEI = 1000}
    End Function

    ''' <summary>
    ''' Every order gets two fares, 500 and 300, which the delivery slip shows as one fare of 800.
    ''' </summary>
    Public Function Order(kyaku As Long, ParamArray details() As JucyuDetail) As JucyuDenp
        Dim denp As New JucyuDenp With {.Kyaku = kyaku, .Tanto = 20, .ReceiveTanto = 10, .Tenpo = 1, .Memo = "午前着希望"}
        denp.Fares.AddRange({500D, 300D})
        denp.Details.AddRange(details)
        Return denp
    End Function

    ''' <summary>
    ''' Every sale line has slip 5001 and register 3; decURKEN is urkin × kosu, so 3 × 1200 gives
    ''' 3600. decKEI 3600 and decZEI 360 are fixed, so a sale's delivery slip totals 3,960.
    ''' </summary>
    Public Function SaleLine(name As String, kosu As Decimal, urkin As Decimal) As UriageDetail
        Return New UriageDetail With {.MeisaiKubn = MeisaiKubn.Syohin, .intDENP = 5001, .intREGNO = 3,
            .intS_DATE = 20240401, .intTENPO = 2, .lngKYAKU = 1001, .lngTANTO = 10, .intHSKUBN = 1,
            .strHINBAN = "S-1", .strSNM = name, .strCOLONAME = "白", .strSIZENAME = "M", .strTANINM = "枚",
            .strEDI_SYA = "百貨店", .strEDI_TEN = "12－", .intEDI_TORI_CD = 777, .strEDI_KIKAKU = "規格A",
            .strBUNRUICD = "B1", .strDENPKUBN = "01", .strTORINM = "取引先", .lngJAN = 4900000000001,
            .decTEIKA = 1200, .decKOSU = kosu, .decIRISUU = 6, .decHAKOSUU = 1, .decURKIN = urkin,
            .decURKEN = urkin * kosu, .decKEI = 3600, .decZEI = 360}
    End Function

    ''' <summary>
    ''' One fare of 800. Memo1 and Memo2 are what the delivery slip joins with a newline.
    ''' </summary>
    Public Function Sale(ParamArray details() As UriageDetail) As UriageDenp
        Dim denp As New UriageDenp With {.Kyaku = 1001, .ReceiveTanto = 10, .Tender = 1, .SDate = 20240401,
            .DDate = 20240328, .ReceiveSeqNo = 0, .Memo1 = "検品済", .Memo2 = "至急"}
        ' Sale slips carry a single fare, unlike orders, which carry two.
        denp.Fares.Add(800D)
        denp.Details.AddRange(details)
        Return denp
    End Function
End Module
