' Builds the rows of a direct-order slip from one JucyuDenp slip and its detail lines. The second
' constructor filters and sorts the detail lines, then maps each remaining line to one
' DirectOrderSlipDetail. Tenpo and Tanto records are fetched once for the whole slip, while the
' Siire name and the Sname time-slot name are looked up again for each line. The first constructor
' just wraps a ready-made list, so Data and Count expose whatever list was passed in, including
' Nothing.
Option Strict Off
Option Explicit On

Imports clsTENPO.mclsTENPO

Public Class DirectOrderSlip
    ''' <summary>
    ''' Holds the slip rows; it is Nothing when the first constructor receives Nothing, which is why
    ''' Count guards it.
    ''' </summary>
    Private _data As List(Of DirectOrderSlipDetail)
    Public ReadOnly Property Data() As List(Of DirectOrderSlipDetail)
        Get
            Return Me._data
        End Get
    End Property
    Public ReadOnly Property Count() As Integer
        Get
            ' Count reports 0 instead of throwing when no list was supplied.
            If Me._data Is Nothing Then Return 0
            Return Me._data.Count
        End Get
    End Property

    ''' <summary>
    ''' Stores the caller's list reference as given, without filtering, so later changes to that
    ''' list show through Data.
    ''' </summary>
    Public Sub New(ByVal data As List(Of DirectOrderSlipDetail))
        Me._data = data
    End Sub

    ''' <summary>
    ''' Tenpo and Tanto come from the slip header, so every row gets the same store and staff values
    ''' even though each detail carries its own intTENPO.
    ''' </summary>
    Public Sub New(ByVal denp As clsQFLA.JucyuDenp, ByVal commDB As clsCommDB.mclsCommDB)
        Dim systmDao As New clsQFLA.SystmDao(commDB)
        Dim M_SYS = systmDao.Find(commDB.Xml初期設定.Xml会社)
        Dim daoTenpo = New clsQFLA.TenpoDao(commDB)
        Dim M_TENPO = daoTenpo.Find(denp.Tenpo)
        Dim daoTanto = New clsQFLA.TantoDao(commDB)
        Dim M_TANTO = daoTanto.Find(denp.Tanto)
        Dim daoKmf = New clsQFLA.KmfDao(commDB)
        Dim M_KMF = daoKmf.FindByCcd(denp.Kyaku)
        Dim daoSiire = New clsQFLA.SiireDao(commDB)
        Dim daoSname = New clsQFLA.SnameDao(commDB)
        ' Keeps only details with intTKUBN = 1, the 通常 kind and a non-zero quantity, so negative
        ' quantities still pass. The sort keys (date, store, Siire, slip number, delivery date,
        ' time slot, row) keep rows for the same Siire and slip next to each other.
        Me._data = (From d In denp.Details _
                    Where d.intTKUBN = 1 _
                    Where d.MeisaiKubn = clsQFLA.MeisaiKubn.通常 AndAlso d.decKOSU <> 0 _
                    Order By d.intS_DATE, d.intTENPO, d.intSIIRE, d.lngDENP, d.intNODATE, d.intTTIME, d.intGYO).Select(
                    Function(d)
                        Dim o As New DirectOrderSlipDetail
                        o.SDate = d.intS_DATE
                        o.Tenpo = d.intTENPO
                        o.Siire = d.intSIIRE
                        ' Zero-pads the slip number to eight digits, so 1234 becomes "J-00001234";
                        ' numbers longer than eight digits print in full.
                        o.PlaceDenp = "J-" & d.lngDENP.ToString("00000000")
                        o.NokiDate = d.intNODATE
                        o.NokiTime = d.intTTIME
                        ' One Siire lookup runs per detail line; a missing record gives an empty
                        ' name instead of an error.
                        Dim M_SIIRE = daoSiire.Find(d.intSIIRE)
                        o.SiireName = If(M_SIIRE.HasValue, M_SIIRE.Value.mstrNM, String.Empty)
                        o.NohinKyakuName = d.strNH_NM
                        o.NohinKyakuTel = d.strNH_TEL
                        o.NohinKyakuZipCd = d.strNH_ZIPCD
                        ' Joins the three address parts with line breaks, so an empty middle or
                        ' last part still leaves a blank line in the address.
                        o.NohinKyakuAddr = String.Format("{0}{3}{1}{3}{2}", d.strNH_ADDR1, d.strNH_ADDR2, d.strNH_ADDR3, Environment.NewLine)
                        o.IraiKyakuName = d.strIR_NM
                        o.IraiKyakuTel = d.strIR_TEL
                        o.IraiKyakuZipCd = d.strIR_ZIPCD
                        o.IraiKyakuAddr = String.Format("{0}{3}{1}{3}{2}", d.strIR_ADDR1, d.strIR_ADDR2, d.strIR_ADDR3, Environment.NewLine)
                        ' Without a store record, the five store fields stay Nothing instead of
                        ' empty strings.
                        If M_TENPO.HasValue Then
                            o.TenpoName = M_TENPO.Value.mstrNM
                            o.TenpoZipCd = M_TENPO.Value.mstrZIPCD
                            o.TenpoAddr = String.Format("{0}{2}{1}", M_TENPO.Value.mstrADDR1, M_TENPO.Value.mstrADDR2, Environment.NewLine)
                            o.TenpoTel = M_TENPO.Value.mstrTEL
                            o.TenpoFax = M_TENPO.Value.mstrFAX
                        End If
                        o.EraName = String.Empty
                        ' intS_DATE is expected to be an eight-digit yyyymmdd integer. The
                        ' "0000/00/00" mask inserts slashes so CDate can parse it, and an invalid
                        ' value makes CDate throw, which aborts the whole constructor.
                        Dim sDate As Date = CDate(d.intS_DATE.ToString("0000/00/00"))
                        o.YY = sDate.Year
                        o.MM = sDate.Month
                        o.DD = sDate.Day
                        o.TantoName = If(M_TANTO.HasValue, M_TANTO.Value.mstrNM, String.Empty)
                        o.NokiEraName = String.Empty
                        ' The delivery date parts and NokiSitei are set only when intNODATE is
                        ' positive; otherwise they stay Nothing. The year keeps four digits
                        ' because "00" is only a minimum width.
                        If d.intNODATE > 0 Then
                            Dim nokiDay As Date = CDate(d.intNODATE.ToString("0000/00/00"))
                            o.NokiYY = nokiDay.Year.ToString("00")
                            o.NokiMM = nokiDay.Month.ToString("00")
                            o.NokiDD = nokiDay.Day.ToString("00")
                            ' A positive time-slot code is resolved through the Sname lookup with
                            ' key 359, while zero prints the literal 指定 instead.
                            If d.intTTIME > 0 Then
                                Dim M_SNAME = daoSname.Find(359, d.intTTIME)
                                o.NokiSitei = If(M_SNAME.HasValue, M_SNAME.Value.mstrNM, String.Empty)
                            Else
                                o.NokiSitei = "指定"
                            End If
                        End If
                        o.Hinban = d.strHINBAN
                        o.SyohnNm = d.strSNM
                        If d.MeisaiKubn = clsQFLA.MeisaiKubn.説明 Then
                            o.SyohnNm = d.strMEMO1
                        End If
                        o.Color = d.strCOLONAME
                        o.Teika = d.decTEIKA
                        o.Kosu = d.decKOSU
                        Return o
                    End Function).ToList()
    End Sub
End Class

Public Class DirectOrderSlipDetail
    Public Property SDate() As Integer
    Public Property Tenpo() As Integer
    Public Property Siire() As Integer
    Public Property PlaceDenp() As String
    Public Property NokiDate() As Integer
    Public Property NokiTime() As Integer
    Public Property SiireName() As String
    Public Property NohinKyakuName() As String
    Public Property NohinKyakuTel() As String
    Public Property NohinKyakuZipCd() As String
    Public Property NohinKyakuAddr() As String
    Public Property IraiKyakuName() As String
    Public Property IraiKyakuTel() As String
    Public Property IraiKyakuZipCd() As String
    Public Property IraiKyakuAddr() As String
    Public Property TenpoName() As String
    Public Property TenpoTel() As String
    Public Property TenpoFax() As String
    Public Property TenpoZipCd() As String
    Public Property TenpoAddr() As String
    Public Property EraName() As String
    Public Property YY() As Integer
    Public Property MM() As Integer
    Public Property DD() As Integer
    Public Property NokiEraName() As String
    Public Property NokiYY() As String
    Public Property NokiMM() As String
    Public Property NokiDD() As String
    Public Property NokiSitei() As String
    Public Property TantoName() As String
    Public Property Hinban() As String
    Public Property SyohnNm() As String
    Public Property Color() As String
    Public Property Teika() As Decimal
    Public Property Kosu() As Decimal
End Class
