' Builds the rows of a delivery slip from a JucyuDenp or an UriageDenp, or wraps a list that is
' already built. Each denp constructor first does its header-level lookups once (customer,
' receiving staff, and for UriageDenp the sender name). It then filters the slip's details by
' MeisaiKubn and projects each kept detail into a DeliverySlipDetail that repeats those header
' values on every row. The two denp constructors follow the same steps and differ only in where
' Denp and RegNo come from, the Tender text and how TotalMemo is built.
Imports clsQFLA
Imports clsQFLA.Extensions

Public Class DeliverySlip
    Private _data As List(Of DeliverySlipDetail)

    ''' <summary>
    ''' Returns the held list itself, so changes a caller makes to it are seen by Count and by later
    ''' readers.
    ''' </summary>
    Public ReadOnly Property Data As List(Of DeliverySlipDetail)
        Get
            Return _data
        End Get
    End Property

    ''' <summary>
    ''' The list constructor accepts Nothing, in which case this gives 0 rather than throwing.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            If _data Is Nothing Then Return 0

            Return _data.Count
        End Get
    End Property

    ''' <summary>
    ''' Keeps the given list as is, with no filtering or copying, so it is shared with the caller.
    ''' </summary>
    Public Sub New(data As List(Of DeliverySlipDetail))
        _data = data
    End Sub

    Public Sub New(denp As JucyuDenp, commDB As clsCommDB.mclsCommDB)
        ' Lookups run once before the query so every row shares the same fare, customer and staff
        ' values; a missing customer or staff record gives an empty Nullable, which is handled
        ' field by field below.
        Dim totalFare As Decimal = denp.GetTotalFare()
        Dim kmf As clsKMF.mclsKMF.Data? = (New KmfDao(commDB)).FindByCcd(denp.Kyaku)
        Dim tanto As clsTANTO.mclsTANTO.Data? = (New TantoDao(commDB)).Find(denp.ReceiveTanto)
        Dim bumonDao As New BumonDao(commDB)

        ' Keeps Genpin rows with a nonzero quantity, Henpinsiji rows whose decURKEN and decURKES
        ' are both nonzero, and every Denpcmt row; all other kinds are dropped. For example, a
        ' Henpinsiji row with decURKEN 500 and decURKES 0 is left out. Filtering first means the
        ' Bumon lookup below runs only for kept rows, and ToList runs the whole query at once
        ' inside this constructor.
        _data = denp.Details.Where(
            Function(d As JucyuDetail) As Boolean
                Select Case d.MeisaiKubn
                    Case MeisaiKubn.Genpin
                        Return d.decKOSU <> 0
                    Case MeisaiKubn.Henpinsiji
                        Return Not ((d.decURKEN = 0) OrElse (d.decURKES = 0))
                    Case MeisaiKubn.Denpcmt
                        Return True
                    Case MeisaiKubn.Kakko1, MeisaiKubn.Mebomb
                        Return False
                    Case Else
                        Return False
                End Select
            End Function).Select(
            Function(d As JucyuDetail) As DeliverySlipDetail
                Dim detail As New DeliverySlipDetail()
                ' Stays -1 when no customer record was found, so that case can be told apart from
                ' a real tax kubn.
                detail.KmfTaxKubn = -1
                detail.MeisaiKubn = CInt(d.MeisaiKubn)
                detail.SDate = d.intS_DATE
                detail.Tenpo = d.intTENPO
                detail.Denp = d.lngDENP
                detail.Kyaku = d.lngKYAKU
                If kmf.HasValue Then
                    detail.KyakuName = kmf.Value.mstrNM
                    detail.Tel = kmf.Value.mstrTEL
                    detail.ZipCd = kmf.Value.mstrZIPCD
                    detail.Addr = kmf.Value.mstrADDR1 & kmf.Value.mstrADDR2 & kmf.Value.mstrADDR3
                    detail.KmfTaxKubn = kmf.Value.mintTAXKUBN
                End If
                ' Rows built from a JucyuDenp always carry this fixed text, whereas the UriageDenp
                ' constructor uses the looked-up sender name.
                detail.Tender = "(U)"
                detail.Kubn = CType(d.intHSKUBN, HSKubn).DisplayName()
                detail.TantoName = If(tanto.HasValue, tanto.Value.mstrNM, String.Empty)
                detail.Hinban = d.strHINBAN
                detail.Color = d.strCOLONAME
                ' A blank strOPEN1 prints the list price with thousands separators, so 12345
                ' becomes "12,345"; any other value prints the fixed text オープン instead.
                detail.Teika = If(String.IsNullOrWhiteSpace(d.strOPEN1), d.decTEIKA.ToString("#,0"), "オープン")
                detail.Kosu = d.decKOSU
                detail.Tanto = d.lngTANTO
                detail.TaniName = d.strTANINM
                ' Tax kubn 0 or 2 takes decURKIN and decURKEN, and 1 takes decURKINS and decURKES;
                ' any other value leaves Urkin and Urkei at their default 0.
                Select Case d.intTAXKUBN
                    Case 0, 2
                        detail.Urkin = d.decURKIN
                        detail.Urkei = d.decURKEN
                    Case 1
                        detail.Urkin = d.decURKINS
                        detail.Urkei = d.decURKES
                End Select
                ' After the filter, the Else branch can only be a Henpinsiji row. Such a row has
                ' Urkin zeroed and shows the department name from the intBUMON lookup, or an empty
                ' string if none is found, with one lookup per row.
                If d.MeisaiKubn = MeisaiKubn.Genpin Then
                    detail.SyohnNm = d.strSNM
                ElseIf d.MeisaiKubn = MeisaiKubn.Denpcmt Then
                    detail.SyohnNm = d.strMEMO1
                Else
                    detail.Urkin = 0
                    Dim b As clsBUMON.mclsBUMON.Data? = bumonDao.Find(d.intBUMON)
                    detail.SyohnNm = If(b.HasValue, b.Value.mstrNM, String.Empty)
                End If
                detail.Fare = totalFare
                detail.SubtotalAmount = d.decKEI
                detail.ExcludingTax = d.decZEI
                ' Computed from the detail's own subtotal and tax, so decKEI 1000 and decZEI 100
                ' give 1100; Fare is the whole-slip figure repeated on each row and is not added
                ' in.
                detail.TotalAmount = detail.SubtotalAmount + detail.ExcludingTax
                detail.TotalMemo = denp.Memo
                Return detail
            End Function).ToList()
    End Sub

    Public Sub New(denp As UriageDenp, commDB As clsCommDB.mclsCommDB)
        Dim totalFare As Decimal = denp.GetTotalFare()
        Dim kmf As clsKMF.mclsKMF.Data? = (New KmfDao(commDB)).FindByCcd(denp.Kyaku)
        Dim tanto As clsTANTO.mclsTANTO.Data? = (New TantoDao(commDB)).Find(denp.ReceiveTanto)
        Dim bumonDao As New BumonDao(commDB)
        ' Only a nonblank mstrNM2 is used, trimmed and wrapped in parentheses, so " ABC " becomes
        ' "(ABC)"; otherwise every row's Tender is an empty string.
        Dim senderName As clsSNAME.mclsSNAME.Data? = (New SnameDao(commDB)).Find(7, denp.Tender)
        Dim senderName2 As String = String.Empty

        If senderName.HasValue AndAlso Not String.IsNullOrWhiteSpace(senderName.Value.mstrNM2) Then
            senderName2 = String.Format("({0})", senderName.Value.mstrNM2.Trim())
        End If

        _data = denp.Details.Where(
            Function(d As UriageDetail) As Boolean
                Select Case d.MeisaiKubn
                    Case MeisaiKubn.Genpin
                        Return d.decKOSU <> 0
                    Case MeisaiKubn.Henpinsiji
                        Return Not ((d.decURKEN = 0) OrElse (d.decURKES = 0))
                    Case MeisaiKubn.Denpcmt
                        Return True
                    Case MeisaiKubn.Kakko1, MeisaiKubn.Mebomb
                        Return False
                    Case Else
                        Return False
                End Select
            End Function).Select(
            Function(d As UriageDetail) As DeliverySlipDetail
                Dim detail As New DeliverySlipDetail()
                detail.KmfTaxKubn = -1
                detail.MeisaiKubn = CInt(d.MeisaiKubn)
                detail.SDate = d.intS_DATE
                detail.Tenpo = d.intTENPO
                ' RegNo is set only here, so rows from a JucyuDenp keep RegNo at 0.
                detail.RegNo = d.intREGNO
                detail.Denp = d.intDENP
                detail.Kyaku = d.lngKYAKU
                If kmf.HasValue Then
                    detail.KyakuName = kmf.Value.mstrNM
                    detail.Tel = kmf.Value.mstrTEL
                    detail.ZipCd = kmf.Value.mstrZIPCD
                    detail.Addr = kmf.Value.mstrADDR1 & kmf.Value.mstrADDR2 & kmf.Value.mstrADDR3
                    detail.KmfTaxKubn = kmf.Value.mintTAXKUBN
                End If
                detail.Tender = senderName2
                detail.Kubn = CType(d.intHSKUBN, HSKubn).DisplayName()
                detail.TantoName = If(tanto.HasValue, tanto.Value.mstrNM, String.Empty)
                detail.Hinban = d.strHINBAN
                detail.Color = d.strCOLONAME
                detail.Teika = If(String.IsNullOrWhiteSpace(d.strOPEN1), d.decTEIKA.ToString("#,0"), "オープン")
                detail.Kosu = d.decKOSU
                detail.Tanto = d.lngTANTO
                detail.TaniName = d.strTANINM
                Select Case d.intTAXKUBN
                    Case 0, 2
                        detail.Urkin = d.decURKIN
                        detail.Urkei = d.decURKEN
                    Case 1
                        detail.Urkin = d.decURKINS
                        detail.Urkei = d.decURKES
                End Select
                If d.MeisaiKubn = MeisaiKubn.Genpin Then
                    detail.SyohnNm = d.strSNM
                ElseIf d.MeisaiKubn = MeisaiKubn.Denpcmt Then
                    detail.SyohnNm = d.strMEMO1
                Else
                    detail.Urkin = 0
                    Dim b As clsBUMON.mclsBUMON.Data? = bumonDao.Find(d.intBUMON)
                    detail.SyohnNm = If(b.HasValue, b.Value.mstrNM, String.Empty)
                End If
                detail.Fare = totalFare
                detail.SubtotalAmount = d.decKEI
                detail.ExcludingTax = d.decZEI
                detail.TotalAmount = detail.SubtotalAmount + detail.ExcludingTax
                ' When Memo2 is not blank it goes on a new line after Memo1, so "a" and "b" give
                ' "a", a line break, then "b"; a blank Memo2 is appended with no line break.
                detail.TotalMemo = denp.Memo1 & If(String.IsNullOrWhiteSpace(denp.Memo2), String.Empty, Environment.NewLine) & denp.Memo2
                Return detail
            End Function).ToList()
    End Sub
End Class
