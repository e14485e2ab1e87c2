#Region " UnificationSlip "

''' <summary>
''' 管理伝票データクラス
''' </summary>
''' <remarks></remarks>
Public Class UnificationSlip

    ''' <summary>
    ''' データ
    ''' </summary>
    ''' <remarks></remarks>
    Private _data As List(Of UnificationSlipDetail)
    ''' <summary>
    ''' Returns the stored list itself, not a copy, so outside changes show through.
    ''' </summary>
    Public ReadOnly Property Data() As List(Of UnificationSlipDetail)
        Get
            Return _data
        End Get
    End Property

    ''' <summary>
    ''' データ件数
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Count() As Integer
        Get
            ' Returns 0 for a slip built from a Nothing list.
            If _data Is Nothing Then
                Return 0
            End If
            Return _data.Count
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Public Sub New(data As List(Of UnificationSlipDetail))
        ' Stores the given list unchanged, with no filtering.
        _data = data
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="denp">伝票データ</param>
    ''' <remarks></remarks>
    Public Sub New(denp As clsQFLA.UriageDenp, commDB As clsCommDB.mclsCommDB)
        'ヘッダーデータ設定
        Dim kmfData = New clsQFLA.KmfDao(commDB).FindByCcd(denp.Kyaku)
        ' Pads the date to at least eight digits and drops the first two, giving yymmdd text. For
        ' example, 20190314 becomes "190314", and 190314 is padded to "00190314" and also becomes
        ' "190314".
        Dim nohin = denp.SDate.ToString("00000000").Substring(2)
        ' Same yymmdd shortening for the order date. Both values are computed once and shared by
        ' every row.
        Dim hacyu = denp.DDate.ToString("00000000").Substring(2)
        Dim mark = String.Empty
        ' A positive ReceiveSeqNo marks every row of the slip with the handwritten label. Zero or
        ' a negative value leaves the mark empty.
        If denp.ReceiveSeqNo > 0 Then
            mark = "*手書き*"
        End If

        ''サブデータ設定
        _data = denp.Details _
            .Where(Function(d)
                       ' Only product lines with a nonzero quantity become rows. Every other line
                       ' kind is dropped.
                       If d.MeisaiKubn <> clsQFLA.MeisaiKubn.Syohin OrElse d.decKOSU = 0 Then
                           Return False
                       End If
                       Return True
                   End Function) _
            .Select(Function(d)
                        Dim data = New UnificationSlipDetail()
                        data.SDate = d.intS_DATE
                        data.Tenpo = d.intTENPO
                        data.RegNo = d.intREGNO
                        ' Uses intNibSeq1 as the slip number unless it is 0, in which case it
                        ' falls back to intDENP.
                        data.Denp = If(d.intNibSeq1 = 0, d.intDENP, d.intNibSeq1)
                        ' When no customer master is found, UKAICD and UTENCD stay Nothing.
                        If kmfData IsNot Nothing Then
                            data.UKAICD = kmfData.Value.mstrUKAICD
                            data.UTENCD = kmfData.Value.mstrUTENCD
                        End If
                        data.KaisyaName = d.strEDI_SYA
                        data.TenpoName = d.strEDI_TEN
                        data.UTORICD = d.intEDI_TORI_CD.ToString()
                        data.BunruiCd = d.strBUNRUICD
                        data.DenpKubn = d.strDENPKUBN
                        data.SystmNm = d.strTORINM
                        data.HacyuDate = hacyu
                        data.NohinDate = nohin
                        ' Puts the product name and the specification text on two lines within one
                        ' field.
                        data.SyohnNm = d.strSNM + Environment.NewLine + d.strEDI_KIKAKU
                        data.Jan = d.lngJAN
                        data.Color = d.strCOLONAME
                        data.SSize = d.strSIZENAME
                        data.Irisuu = d.decIRISUU
                        data.Kosu = d.decKOSU
                        data.Box = d.decHAKOSUU
                        data.TaniName = d.strTANINM

                        ' Formats the amount with at most two decimals and splits it at the
                        ' period. For example, 1234.05 gives Urkin 1234 and UrkinDecimal "05",
                        ' keeping the leading zero as text. A whole amount such as 1234 gives no
                        ' second part, so UrkinDecimal stays Nothing.
                        Dim urkin = d.decURKIN.ToString("0.##").Split("."c)
                        data.Urkin = urkin(0)
                        If urkin.Count() > 1 Then
                            data.UrkinDecimal = urkin(1)
                        End If
                        data.Urkei = d.decURKEN
                        data.Teika = d.decTEIKA
                        ' Must follow the Kosu and Teika assignments because it reads them back
                        ' from the row, so 3 × 1200 gives 3600.
                        data.TeikaKei = data.Kosu * data.Teika

                        ' The same mark is shared by every row of the slip.
                        data.Mark = mark

                        Return data
                    End Function) _
            .ToList()
    End Sub

End Class

#End Region

#Region " UnificationSlipDetail "

''' <summary>
''' 管理伝票データ
''' </summary>
''' <remarks></remarks>
Public Class UnificationSlipDetail
    ''' <summary>
    ''' Values are set one by one by the slip constructor. Unset strings remain Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    Private _SDate As Integer
    Private _Tenpo As Integer
    Private _RegNo As Integer
    Private _Denp As Long
    Private _KaisyaName As String
    Private _TenpoName As String
    Private _UKAICD As String
    Private _UTENCD As String
    Private _UTORICD As String
    Private _BunruiCd As String
    Private _DenpKubn As String
    Private _SystmNm As String
    ''' <summary>
    ''' yymmdd text, such as "190314", not the full integer date.
    ''' </summary>
    Private _HacyuDate As String
    Private _NohinDate As String
    Private _SyohnNm As String
    Private _Jan As Long
    Private _Color As String
    Private _SSize As String
    Private _Irisuu As Decimal
    Private _Box As Decimal
    Private _TaniName As String
    Private _Kosu As Decimal
    ''' <summary>
    ''' Integer part of the sales amount. The fraction is kept separately as text.
    ''' </summary>
    Private _Urkin As Decimal
    ''' <summary>
    ''' Fraction digits as text, at most two. It stays Nothing for whole amounts.
    ''' </summary>
    Private _UrkinDecimal As String
    Private _Urkei As Decimal
    Private _Teika As Decimal
    ''' <summary>
    ''' Quantity times list price, computed when the row is built and not updated if either value
    ''' changes later.
    ''' </summary>
    Private _TeikaKei As Decimal
    Private _Mark As String

    Public Property SDate() As Integer
        Get
            Return _SDate
        End Get
        Set(value As Integer)
            _SDate = value
        End Set
    End Property
    Public Property Tenpo() As Integer
        Get
            Return _Tenpo
        End Get
        Set(value As Integer)
            _Tenpo = value
        End Set
    End Property
    Public Property RegNo() As Integer
        Get
            Return _RegNo
        End Get
        Set(value As Integer)
            _RegNo = value
        End Set
    End Property
    Public Property Denp() As Long
        Get
            Return _Denp
        End Get
        Set(value As Long)
            _Denp = value
        End Set
    End Property
    Public Property KaisyaName() As String
        Get
            Return _KaisyaName
        End Get
        Set(value As String)
            _KaisyaName = value
        End Set
    End Property
    Public Property TenpoName() As String
        Get
            Return _TenpoName
        End Get
        Set(value As String)
            _TenpoName = value
        End Set
    End Property
    Public Property UKAICD() As String
        Get
            Return _UKAICD
        End Get
        Set(value As String)
            _UKAICD = value
        End Set
    End Property
    Public Property UTENCD() As String
        Get
            Return _UTENCD
        End Get
        Set(value As String)
            _UTENCD = value
        End Set
    End Property
    Public Property UTORICD() As String
        Get
            Return _UTORICD
        End Get
        Set(value As String)
            _UTORICD = value
        End Set
    End Property
    Public Property BunruiCd() As String
        Get
            Return _BunruiCd
        End Get
        Set(value As String)
            _BunruiCd = value
        End Set
    End Property
    Public Property DenpKubn() As String
        Get
            Return _DenpKubn
        End Get
        Set(value As String)
            _DenpKubn = value
        End Set
    End Property
    Public Property SystmNm() As String
        Get
            Return _SystmNm
        End Get
        Set(value As String)
            _SystmNm = value
        End Set
    End Property
    Public Property HacyuDate() As String
        Get
            Return _HacyuDate
        End Get
        Set(value As String)
            _HacyuDate = value
        End Set
    End Property
    Public Property NohinDate() As String
        Get
            Return _NohinDate
        End Get
        Set(value As String)
            _NohinDate = value
        End Set
    End Property
    Public Property SyohnNm() As String
        Get
            Return _SyohnNm
        End Get
        Set(value As String)
            _SyohnNm = value
        End Set
    End Property
    Public Property Jan() As Long
        Get
            Return _Jan
        End Get
        Set(value As Long)
            _Jan = value
        End Set
    End Property
    Public Property Color() As String
        Get
            Return _Color
        End Get
        Set(value As String)
            _Color = value
        End Set
    End Property
    Public Property SSize() As String
        Get
            Return _SSize
        End Get
        Set(value As String)
            _SSize = value
        End Set
    End Property
    Public Property Irisuu() As Decimal
        Get
            Return _Irisuu
        End Get
        Set(value As Decimal)
            _Irisuu = value
        End Set
    End Property
    Public Property Box() As Decimal
        Get
            Return _Box
        End Get
        Set(value As Decimal)
            _Box = value
        End Set
    End Property
    Public Property TaniName() As String
        Get
            Return _TaniName
        End Get
        Set(value As String)
            _TaniName = value
        End Set
    End Property
    Public Property Kosu() As Decimal
        Get
            Return _Kosu
        End Get
        Set(value As Decimal)
            _Kosu = value
        End Set
    End Property
    Public Property Urkin() As Decimal
        Get
            Return _Urkin
        End Get
        Set(value As Decimal)
            _Urkin = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text so that a fraction such as "05" keeps its leading zero.
    ''' </summary>
    Public Property UrkinDecimal() As String
        Get
            Return _UrkinDecimal
        End Get
        Set(value As String)
            _UrkinDecimal = value
        End Set
    End Property
    Public Property Urkei() As Decimal
        Get
            Return _Urkei
        End Get
        Set(value As Decimal)
            _Urkei = value
        End Set
    End Property
    Public Property Teika() As Decimal
        Get
            Return _Teika
        End Get
        Set(value As Decimal)
            _Teika = value
        End Set
    End Property
    ''' <summary>
    ''' Recalculated only in the slip constructor. Setting Kosu or Teika later does not change it.
    ''' </summary>
    Public Property TeikaKei() As Decimal
        Get
            Return _TeikaKei
        End Get
        Set(value As Decimal)
            _TeikaKei = value
        End Set
    End Property
    ''' <summary>
    ''' Either the handwritten label or an empty string for rows built from a slip.
    ''' </summary>
    Public Property Mark() As String
        Get
            Return _Mark
        End Get
        Set(value As String)
            _Mark = value
        End Set
    End Property

End Class

#End Region
