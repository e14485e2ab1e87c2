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

    Public ReadOnly Property Count As Integer
        Get
            ' Returns 0 when the list passed in was Nothing.
            If _data Is Nothing Then Return 0
            Return _data.Count
        End Get
    End Property

    Public Sub New(ByVal data As List(Of OrderSlipDetail))
        _data = data
    End Sub

    Public Sub New(ByVal denp As JucyuDenp, ByVal commDB As mclsCommDB)

        ' These lookups run once, so every row shares the same customer and staff names.
        Dim systm = (New SystmDao(commDB)).Find(commDB.Xml初期設定.Xml会社)
        Dim kmf = (New KmfDao(commDB)).FindByCcd(denp.Kyaku)
        Dim tanto = (New TantoDao(commDB)).Find(denp.Tanto)

        Dim sd = New SiireDao(commDB)
        Dim sn = New SnameDao(commDB)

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
                        Dim sw As OrderSlipDetail = New OrderSlipDetail
                        sw.SDate = d.intHDATE
                        sw.Tenpo = d.intTENPO
                        sw.Siire = d.intSIIRE
                        ' The number is padded to eight digits, so 123 becomes "H-00000123".
                        sw.PlaceDenp = "H-" + d.intHADENP.ToString("00000000")
                        ' The supplier is looked up for each row. When no supplier is found, the
                        ' name is left blank.
                        Dim siire = sd.Find(d.intSIIRE)
                        sw.SiireName = If(siire.HasValue, siire.Value.mstrNM, String.Empty)
                        sw.EraName = String.Empty

                        ' The yyyymmdd integer becomes text such as "2024/03/15" and is then
                        ' converted to Date under the current culture. A value that is not a valid
                        ' date throws here, and the whole slip fails.
                        Dim sdate As Date = d.intHDATE.ToString("0000/00/00")
                        sw.YY = sdate.Year
                        sw.MM = sdate.Month
                        sw.DD = sdate.Day

                        sw.TantoName = If(tanto.HasValue, tanto.Value.mstrNM, String.Empty)
                        sw.Hinban = d.strHINBAN
                        sw.SyohnNm = d.strSNM
                        If d.MeisaiKubn = MeisaiKubn.雑 Then
                            '雑区分ではメモ1を品名とする
                            sw.SyohnNm = d.strMEMO1
                        End If
                        sw.Color = d.strCOLONAME
                        sw.Teika = d.decTEIKA
                        sw.Kosu = d.decKOSU

                        If d.intNODATE > 0 Then
                            ' Mod 10000 keeps only month and day, so 20241231 becomes 1231 and is
                            ' shown as "12/31". With no delivery date, NokiMMDD and NokiSitei stay
                            ' Nothing.
                            sw.NokiMMDD = (d.intNODATE Mod 10000).ToString("00/00")
                            If d.intTTIME > 0 Then
                                Dim sname = sn.Find(359, d.intTTIME)
                                sw.NokiSitei = If(sname.HasValue, sname.Value.mstrNM, String.Empty)
                            Else
                                sw.NokiSitei = "指定"
                            End If
                        End If

                        sw.ReceiveDenpGyo = String.Format("J-{0:00000000}-{1:00000}", d.lngDENP, d.intGYO)
                        sw.KyakuName = If(kmf.HasValue, kmf.Value.mstrNM, String.Empty)
                        Return sw
                    End Function) _
            .ToList
    End Sub
End Class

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
