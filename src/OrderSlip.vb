' Turns the lines of a received-order document into flat rows for an order slip, or wraps a list
' of rows that is already built. The document constructor looks up the customer and staff records
' once and shares them across all rows. It looks up supplier names and delivery-time labels for
' each line. It keeps only qualifying lines and sorts them before mapping each one to an
' OrderSlipDetail. Count returns 0 when the wrapped list is Nothing.
Imports clsQFLA
Imports clsCommDB
Imports clsSIIRE
Imports clsTANTO
Imports clsKMF
Imports clsSNAME
Imports clsSYSTM

Public Class OrderSlip

    Private _data As List(Of OrderSlipDetail)

    Public ReadOnly Property Data As List(Of OrderSlipDetail)
        Get
            Return _data
        End Get
    End Property

    ''' <summary>
    ''' Only the list-wrapping constructor can leave the list as Nothing, so Count guards against
    ''' that case instead of throwing.
    ''' </summary>
    Public ReadOnly Property Count As Integer
        Get
            If _data Is Nothing Then Return 0
            Return _data.Count
        End Get
    End Property

    ''' <summary>
    ''' The list is kept exactly as passed, with no filtering or sorting, and callers share the same
    ''' instance.
    ''' </summary>
    Public Sub New(ByVal data As List(Of OrderSlipDetail))
        _data = data
    End Sub

    ''' <summary>
    ''' The customer and staff lookups happen once here, so every row carries the same customer and
    ''' staff names.
    ''' </summary>
    Public Sub New(ByVal denp As JucyuDenp, ByVal commDB As mclsCommDB)

        Dim systm = (New SystmDao(commDB)).Find(commDB.Xml初期設定.Xml会社)
        Dim kmf = (New KmfDao(commDB)).FindByCcd(denp.Kyaku)
        Dim tanto = (New TantoDao(commDB)).Find(denp.Tanto)

        Dim siireDao = New SiireDao(commDB)
        Dim snameDao = New SnameDao(commDB)

        ' Only goods and miscellaneous lines with an order date, ordered flag 1 and a non-zero quantity
        ' become rows.
        ' Sorting by date, store, supplier, order slip and line keeps each order slip's rows
        ' together.
        _data = denp.Details _
            .Where(Function(d) d.intHDATE > 0 AndAlso d.intHKUBN = 1) _
            .Where(Function(d) (d.MeisaiKubn = MeisaiKubn.商品 OrElse d.MeisaiKubn = MeisaiKubn.雑) AndAlso d.decKOSU <> 0) _
            .OrderBy(Function(d) d.intHDATE) _
            .ThenBy(Function(d) d.intTENPO) _
            .ThenBy(Function(d) d.intSIIRE) _
            .ThenBy(Function(d) d.intHADENP) _
            .ThenBy(Function(d) d.intHAGYO) _
            .Select(Function(d)
                        Dim detail As OrderSlipDetail = New OrderSlipDetail
                        detail.SDate = d.intHDATE
                        detail.Tenpo = d.intTENPO
                        detail.Siire = d.intSIIRE
                        ' The order-slip number is zero-padded to eight digits, so 123 becomes
                        ' "H-00000123".
                        detail.PlaceDenp = "H-" + d.intHADENP.ToString("00000000")
                        Dim siire = siireDao.Find(d.intSIIRE)
                        ' An unknown supplier gives an empty name rather than an error.
                        detail.SiireName = If(siire.HasValue, siire.Value.mstrNM, String.Empty)
                        detail.EraName = String.Empty

                        ' An eight-digit yyyymmdd integer is formatted as "yyyy/mm/dd" and parsed
                        ' by implicit String-to-Date conversion. A value that is not a valid date
                        ' throws and aborts the whole constructor.
                        Dim sdate As Date = d.intHDATE.ToString("0000/00/00")
                        detail.YY = sdate.Year
                        detail.MM = sdate.Month
                        detail.DD = sdate.Day

                        detail.TantoName = If(tanto.HasValue, tanto.Value.mstrNM, String.Empty)
                        detail.Hinban = d.strHINBAN
                        detail.SyohnNm = d.strSNM
                        If d.MeisaiKubn = MeisaiKubn.雑 Then
                            '雑区分ではメモ1を品名とする
                            detail.SyohnNm = d.strMEMO1
                        End If
                        detail.Color = d.strCOLONAME
                        detail.Teika = d.decTEIKA
                        detail.Kosu = d.decKOSU

                        ' The delivery month and day come from the last four digits, so 1231
                        ' becomes "12/31". When there is no delivery date, NokiMMDD and NokiSitei
                        ' both stay Nothing.
                        If d.intNODATE > 0 Then
                            detail.NokiMMDD = (d.intNODATE Mod 10000).ToString("00/00")
                            If d.intTTIME > 0 Then
                                Dim sname = snameDao.Find(359, d.intTTIME)
                                detail.NokiSitei = If(sname.HasValue, sname.Value.mstrNM, String.Empty)
                            Else
                                ' This literal is used when there is a delivery date but no time
                                ' code.
                                detail.NokiSitei = "指定"
                            End If
                        End If

                        detail.ReceiveDenpGyo = String.Format("J-{0:00000000}-{1:00000}", d.lngDENP, d.intGYO)
                        detail.KyakuName = If(kmf.HasValue, kmf.Value.mstrNM, String.Empty)
                        Return detail
                    End Function) _
            .ToList
    End Sub
End Class

''' <summary>
''' Each instance is one printed row, and its string properties remain Nothing unless the
''' constructor sets them.
''' </summary>
Public Class OrderSlipDetail

    Public Property SDate As Integer
    Public Property Tenpo As Integer
    Public Property Siire As Integer
    Public Property PlaceDenp As String
    Public Property SiireName As String
    Public Property EraName As String
    Public Property YY As Integer
    Public Property MM As Integer
    Public Property DD As Integer
    Public Property TantoName As String
    Public Property Hinban As String
    Public Property SyohnNm As String
    Public Property Color As String
    Public Property Teika As Decimal
    Public Property Kosu As Decimal
    Public Property NokiMMDD As String
    Public Property NokiSitei As String
    Public Property ReceiveDenpGyo As String
    Public Property KyakuName As String
End Class
