''' <summary>
''' Holds one printable delivery slip row: identifiers, customer and staff details repeated from the
''' slip header, item fields and amounts, all as plain settable properties. The parameterless
''' constructor leaves every field at its default, while the second builds a field-by-field copy of
''' another row.
''' </summary>
Public Class DeliverySlipDetail
    Public Property SDate As Integer
    Public Property Tenpo As Integer
    Public Property RegNo As Integer
    Public Property Denp As Long
    Public Property Kyaku As Long
    Public Property KyakuName As String
    ''' <summary>
    ''' DeliverySlip never sets this, so it only gets a value through direct assignment or the copy
    ''' constructor.
    ''' </summary>
    Public Property KyakuName2 As String
    Public Property Tel As String
    Public Property ZipCd As String
    Public Property Addr As String
    Public Property Tender As String
    Public Property Kubn As String
    Public Property Tanto As Long
    Public Property TantoName As String
    Public Property Hinban As String
    Public Property SyohnNm As String
    Public Property Color As String
    Public Property Teika As String
    Public Property Kosu As Decimal
    Public Property TaniName As String
    Public Property Urkin As Decimal
    Public Property Urkei As Decimal
    Public Property SubtotalAmount As Decimal
    Public Property ExcludingTax As Decimal
    Public Property TotalAmount As Decimal
    Public Property Fare As Decimal
    Public Property TotalMemo As String
    Public Property MeisaiKubn As Integer
    ''' <summary>
    ''' DeliverySlip sets this to -1 when the customer record is missing, and otherwise to the
    ''' customer's tax kubn.
    ''' </summary>
    Public Property KmfTaxKubn As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Copies each property one by one, and every value is a number or a string, so the copy shares
    ''' no mutable state with source. A new property must be added here too, or copies will lose it.
    ''' Passing Nothing throws a NullReferenceException on the first read.
    ''' </summary>
    Public Sub New(source As DeliverySlipDetail)
        SDate = source.SDate
        Tenpo = source.Tenpo
        RegNo = source.RegNo
        Denp = source.Denp
        Kyaku = source.Kyaku
        KyakuName = source.KyakuName
        KyakuName2 = source.KyakuName2
        Tel = source.Tel
        ZipCd = source.ZipCd
        Addr = source.Addr
        Tender = source.Tender
        Kubn = source.Kubn
        Tanto = source.Tanto
        TantoName = source.TantoName
        Hinban = source.Hinban
        SyohnNm = source.SyohnNm
        Color = source.Color
        Teika = source.Teika
        Kosu = source.Kosu
        TaniName = source.TaniName
        Urkin = source.Urkin
        Urkei = source.Urkei
        SubtotalAmount = source.SubtotalAmount
        ExcludingTax = source.ExcludingTax
        TotalAmount = source.TotalAmount
        Fare = source.Fare
        TotalMemo = source.TotalMemo
        MeisaiKubn = source.MeisaiKubn
        KmfTaxKubn = source.KmfTaxKubn
    End Sub
End Class
