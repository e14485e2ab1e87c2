#Region " ShipmentSlip "

''' <summary>
''' 出荷伝票データクラス
''' </summary>
''' <remarks></remarks>
Public Class ShipmentSlip

    ''' <summary>
    ''' データ
    ''' </summary>
    ''' <remarks></remarks>
    Private _data As List(Of ShipmentSlipDetail)
    ''' <summary>
    ''' Returns the stored list itself, so a caller that changes it changes this slip's rows.
    ''' </summary>
    Public ReadOnly Property Data() As List(Of ShipmentSlipDetail)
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
            ' The list constructor accepts Nothing, so Count reports 0 instead of failing.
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
    Public Sub New(data As List(Of ShipmentSlipDetail))
        ' Keeps the caller's list reference as it is. No filtering or conversion is done on this
        ' path.
        _data = data
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="denp">伝票データ</param>
    ''' <remarks></remarks>
    Public Sub New(denp As clsQFLA.JucyuDenp, commDB As clsCommDB.mclsCommDB)
        'マスタ取得
        Dim tantoData = (New clsQFLA.TantoDao(commDB)).Find(denp.Tanto)
        ' The customer and staff masters are looked up once per slip before the detail loop. Both
        ' results are read through .Value after a Nothing check, so a missing master leaves the
        ' matching fields empty rather than failing.
        Dim kmfData = (New clsQFLA.KmfDao(commDB)).FindByCcd(denp.Kyaku)
        ' Kept for per-line department lookups, which only lines that are neither products nor
        ' other-memo lines use.
        Dim bumonDao As New clsQFLA.BumonDao(commDB)

        ' Filters the slip's detail lines and then maps each kept line to one ShipmentSlipDetail,
        ' keeping the original order.
        _data = denp.Details _
            .Where(Function(d)
                       ' A product line is kept only when its quantity is nonzero. Factory-expense
                       ' and other-memo lines are always kept, and every other line kind is
                       ' dropped.
                       Select Case d.MeisaiKubn
                           Case clsQFLA.MeisaiKubn.Syohin '商品
                               Return d.decKOSU <> 0
                           Case clsQFLA.MeisaiKubn.KojoKei, clsQFLA.MeisaiKubn.EtcMemo1 '工場経費・その他メモ
                               Return True
                       End Select
                       Return False
                   End Function) _
            .Select(Function(d)
                        Dim data = New ShipmentSlipDetail()

                        '明細区分
                        data.MeisaiKubn = d.MeisaiKubn

                        '納品日
                        data.SDate = d.intS_DATE

                        '店舗
                        data.Tenpo = d.intTENPO

                        data.Denp = d.lngDENP
                        data.Kyaku = d.lngKYAKU

                        'コメント
                        If d.intKUBN = 2 Then
                            ' Only intKUBN = 2 sets the reservation label. Any other value leaves
                            ' Kubn Nothing.
                            data.Kubn = "【 予約 】"
                        End If
                        If d.intDIKUBN = 1 Then
                            ' Only intDIKUBN = 1 sets the cash-on-delivery label. Otherwise
                            ' DaibikiKubn stays Nothing.
                            data.DaibikiKubn = "【 代引 】"
                        End If
                        'マスタ
                        If kmfData IsNot Nothing Then
                            ' Joins the two name parts with a single space. When no customer
                            ' master is found, TenpoName and Tel stay Nothing.
                            data.TenpoName = kmfData.Value.mstrNM + " " + kmfData.Value.mstrNM2
                            data.Tel = kmfData.Value.mstrTEL
                        End If
                        ' Empty string rather than Nothing when the staff master is not found.
                        data.TantoName = If(tantoData Is Nothing, String.Empty, tantoData.Value.mstrNM)
                        '納品月,日
                        Dim nyuDate As DateTime = d.intS_DATE.ToString("0000/00/00")
                        ' The line above formats the yyyymmdd integer with "0000/00/00" and
                        ' converts the text implicitly to DateTime. For example, 20190314 becomes
                        ' "2019/03/14", giving MM 3 and DD 14. A value that is not a valid date
                        ' makes that conversion throw.
                        data.MM = nyuDate.Month
                        data.DD = nyuDate.Day

                        '発注
                        data.ZaikoMark = "〇"
                        ' The stock mark starts as a circle and is cleared when the order flag or
                        ' the direct-shipping flag is 1. It therefore shows only when neither flag
                        ' is set.
                        If d.intHKUBN = 1 Then
                            data.Hacyu = "〇"
                            data.ZaikoMark = String.Empty
                        End If
                        '直送
                        If d.intTKUBN = 1 Then
                            data.Tyokuso = "〇"
                            data.ZaikoMark = String.Empty
                        End If

                        '品番/カラ―/単価/個数
                        data.Jan = d.lngJAN
                        data.Hinban = d.strHINBAN
                        data.Color = d.strCOLONAME
                        ' A non-blank strOPEN1 shows the open-price text. Otherwise decTEIKA is
                        ' formatted with thousands grouping and no decimals, so 1500 becomes
                        ' "1,500".
                        If String.IsNullOrWhiteSpace(d.strOPEN1) Then
                            data.Teika = d.decTEIKA.ToString("#,0")
                        Else
                            data.Teika = "オープン"
                        End If
                        ' Set for every line, but lines that are neither products nor other-memo
                        ' lines reset it to 0 further down.
                        data.Kosu = d.decKOSU
                        '入り数が設定されている場合はケースに個数が入るので、それを使う
                        data.ZKosu = d.decHAKOSUU

                        '商品名などを設定
                        If d.MeisaiKubn = clsQFLA.MeisaiKubn.Syohin Then
                            '商品の場合 商品名
                            data.SyohnNm = d.strSNM
                        ElseIf d.MeisaiKubn = clsQFLA.MeisaiKubn.EtcMemo1 Then
                            'その他メモの場合　メモ設定
                            data.SyohnNm = d.strMEMO1
                        Else
                            'その他の場合  部門マスタの名称　をタイトルとして設定
                            Dim bumonOpt = bumonDao.Find(d.intBUMON)
                            ' The department name becomes the line's title, or an empty string
                            ' when the department is not found.
                            data.SyohnNm = If(bumonOpt.HasValue, bumonOpt.Value.mstrNM, String.Empty)
                            ' Factory-expense lines are always kept by the filter, so they reach
                            ' this branch with their quantity forced to 0.
                            data.Kosu = 0  'その他の場合は個数０として扱う
                            ' For tax kinds 0 and 2 the price comes from decURKEN, and for kind 1
                            ' from decURKES. Any other kind keeps the Teika text already set from
                            ' decTEIKA or the open-price text.
                            Select Case d.intTAXKUBN
                                Case 0, 2 '課税・不課
                                    data.Teika = d.decURKEN.ToString("#,0")
                                Case 1 '内税
                                    data.Teika = d.decURKES.ToString("#,0")
                            End Select
                        End If

                        '納期
                        If d.intNODATE > 0 Then
                            ' Filled only for a positive delivery date, using the same format, so
                            ' 20190401 becomes "2019/04/01". Zero or a negative value leaves
                            ' NokiDate Nothing.
                            data.NokiDate = d.intNODATE.ToString("0000/00/00")
                        End If

                        '備考
                        data.TotalMemo = denp.Memo

                        ' Every detail line carries the same slip-level memo, because the memo
                        ' belongs to the slip and not to the line.
                        Return data
                    End Function) _
            .ToList()
    End Sub

End Class

#End Region

#Region " ShipmentSlipDetail "

''' <summary>
''' 出荷伝票データ
''' </summary>
''' <remarks></remarks>
Public Class ShipmentSlipDetail
    ''' <summary>
    ''' All values are set property by property after construction. String fields stay Nothing until
    ''' they are assigned.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' yyyymmdd integer copied unformatted from the detail line.
    ''' </summary>
    Private _SDate As Integer
    Private _Tenpo As Integer
    Private _Denp As Long
    Private _Kyaku As Long
    Private _Kubn As String
    Private _DaibikiKubn As String
    Private _TantoName As String
    Private _TenpoName As String
    ''' <summary>
    ''' Month and day are split out of the delivery date; see the constructor's DateTime conversion.
    ''' </summary>
    Private _MM As Integer
    Private _DD As Integer
    Private _Tel As String
    ''' <summary>
    ''' Holds a circle or an empty string. It is never Nothing for rows built from a slip.
    ''' </summary>
    Private _ZaikoMark As String
    Private _Hacyu As String
    Private _Tyokuso As String
    Private _Hinban As String
    Private _Jan As Long
    Private _Color As String
    Private _SyohnNm As String
    ''' <summary>
    ''' Filled from the detail line's decHAKOSUU value.
    ''' </summary>
    Private _ZKosu As Decimal
    Private _Kosu As Decimal
    ''' <summary>
    ''' Text rather than a number, because it can hold the open-price label or a grouped amount.
    ''' </summary>
    Private _Teika As String
    Private _NokiDate As String
    Private _TotalMemo As String
    ''' <summary>
    ''' Raw line-kind value. The slip constructor copies it from the detail line, so the report can
    ''' tell products, memos and expense lines apart.
    ''' </summary>
    Private _MeisaiKubn As Integer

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
    Public Property Denp() As Long
        Get
            Return _Denp
        End Get
        Set(value As Long)
            _Denp = value
        End Set
    End Property
    Public Property Kyaku() As Long
        Get
            Return _Kyaku
        End Get
        Set(value As Long)
            _Kyaku = value
        End Set
    End Property
    Public Property Kubn() As String
        Get
            Return _Kubn
        End Get
        Set(value As String)
            _Kubn = value
        End Set
    End Property
    Public Property DaibikiKubn() As String
        Get
            Return _DaibikiKubn
        End Get
        Set(value As String)
            _DaibikiKubn = value
        End Set
    End Property
    Public Property TantoName() As String
        Get
            Return _TantoName
        End Get
        Set(value As String)
            _TantoName = value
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
    Public Property MM() As Integer
        Get
            Return _MM
        End Get
        Set(value As Integer)
            _MM = value
        End Set
    End Property
    Public Property DD() As Integer
        Get
            Return _DD
        End Get
        Set(value As Integer)
            _DD = value
        End Set
    End Property
    Public Property Tel() As String
        Get
            Return _Tel
        End Get
        Set(value As String)
            _Tel = value
        End Set
    End Property
    Public Property ZaikoMark() As String
        Get
            Return _ZaikoMark
        End Get
        Set(value As String)
            _ZaikoMark = value
        End Set
    End Property
    Public Property Hacyu() As String
        Get
            Return _Hacyu
        End Get
        Set(value As String)
            _Hacyu = value
        End Set
    End Property
    Public Property Tyokuso() As String
        Get
            Return _Tyokuso
        End Get
        Set(value As String)
            _Tyokuso = value
        End Set
    End Property
    Public Property Hinban() As String
        Get
            Return _Hinban
        End Get
        Set(value As String)
            _Hinban = value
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
    Public Property SyohnNm() As String
        Get
            Return _SyohnNm
        End Get
        Set(value As String)
            _SyohnNm = value
        End Set
    End Property
    '2019/3/14 ケース数を取得する様に変更
    Public Property ZKosu() As Decimal
        Get
            ' Set from decHAKOSUU by the slip constructor and, unlike Kosu, never reset to 0 for
            ' expense lines.
            Return _ZKosu
        End Get
        Set(value As Decimal)
            _ZKosu = value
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
    Public Property Teika() As String
        Get
            Return _Teika
        End Get
        Set(value As String)
            _Teika = value
        End Set
    End Property
    Public Property NokiDate() As String
        Get
            Return _NokiDate
        End Get
        Set(value As String)
            _NokiDate = value
        End Set
    End Property
    Public Property TotalMemo() As String
        Get
            Return _TotalMemo
        End Get
        Set(value As String)
            _TotalMemo = value
        End Set
    End Property
    ''' <summary>
    ''' 明細区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property MeisaiKubn() As Integer
        Get
            ' Compared with the clsQFLA.MeisaiKubn values while the row is built. Here it is
            ' stored only as an integer.
            Return _MeisaiKubn
        End Get
        Set(value As Integer)
            _MeisaiKubn = value
        End Set
    End Property
End Class

#End Region
