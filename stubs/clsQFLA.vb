' Stand-in for the order system's clsQFLA library: the order and sales slips with their detail
' lines, the detail and sales kinds, and the DAOs that look the masters up through mclsCommDB.
' Only the members that SolvaRo uses; the slips are plain classes that a caller fills or loads
' with XmlSerializer.

Namespace clsQFLA

    ''' <summary>
    ''' Kind of a detail line. The order system's modules name the same kinds under several
    ''' spellings, so the twins share a value.
    ''' </summary>
    Public Enum MeisaiKubn
        ''' <summary>Goods.</summary>
        Syohin = 1
        Genpin = 1
        商品 = 1
        通常 = 1
        ''' <summary>Return instruction / factory expense: priced by amount, titled by department.</summary>
        Henpinsiji = 2
        KojoKei = 2
        ''' <summary>Bracket and discount lines, which no slip prints.</summary>
        Kakko1 = 3
        Mebomb = 4
        ''' <summary>Comment line: its memo stands in the name column.</summary>
        Denpcmt = 9
        EtcMemo1 = 9
        説明 = 9
        雑 = 9
    End Enum

    ''' <summary>Sales kind of a detail line.</summary>
    Public Enum HSKubn
        Kake = 0
        Genkin = 1
        Henpin = 2
    End Enum

    Public Module Extensions
        ''' <summary>The printed name of a sales kind; an unknown kind prints as its number.</summary>
        <System.Runtime.CompilerServices.Extension()>
        Public Function DisplayName(kind As HSKubn) As String
            Select Case kind
                Case HSKubn.Kake : Return "掛売"
                Case HSKubn.Genkin : Return "現金"
                Case HSKubn.Henpin : Return "返品"
            End Select
            Return CInt(kind).ToString()
        End Function
    End Module

    ''' <summary>An order slip (受注伝票).</summary>
    Public Class JucyuDenp
        Public Property Kyaku As Long
        Public Property Tanto As Long
        Public Property ReceiveTanto As Long
        Public Property Tenpo As Integer
        Public Property Memo As String
        ''' <summary>The fares (運賃) charged on the slip.</summary>
        Public Property Fares As New List(Of Decimal)
        Public Property Details As New List(Of JucyuDetail)

        Public Function GetTotalFare() As Decimal
            Return Fares.Sum()
        End Function
    End Class

    Public Class JucyuDetail
        Public Property MeisaiKubn As MeisaiKubn
        Public Property lngDENP As Long
        Public Property intGYO As Integer
        Public Property intS_DATE As Integer
        Public Property intTENPO As Integer
        Public Property lngKYAKU As Long
        Public Property lngTANTO As Long
        Public Property intBUMON As Integer
        Public Property intHSKUBN As Integer
        Public Property intTAXKUBN As Integer
        Public Property intKUBN As Integer
        Public Property intDIKUBN As Integer
        Public Property intHKUBN As Integer
        Public Property intTKUBN As Integer
        Public Property intHDATE As Integer
        Public Property intHADENP As Integer
        Public Property intHAGYO As Integer
        Public Property intSIIRE As Integer
        Public Property intNODATE As Integer
        Public Property intTTIME As Integer
        Public Property lngJAN As Long
        Public Property strHINBAN As String
        Public Property strSNM As String
        Public Property strCOLONAME As String
        Public Property strTANINM As String
        Public Property strMEMO1 As String
        Public Property strOPEN1 As String
        Public Property decTEIKA As Decimal
        Public Property decKOSU As Decimal
        Public Property decHAKOSUU As Decimal
        Public Property decURKIN As Decimal
        Public Property decURKINS As Decimal
        Public Property decURKEN As Decimal
        Public Property decURKES As Decimal
        Public Property decKEI As Decimal
        Public Property decZEI As Decimal
        Public Property strNH_NM As String
        Public Property strNH_TEL As String
        Public Property strNH_ZIPCD As String
        Public Property strNH_ADDR1 As String
        Public Property strNH_ADDR2 As String
        Public Property strNH_ADDR3 As String
        Public Property strIR_NM As String
        Public Property strIR_TEL As String
        Public Property strIR_ZIPCD As String
        Public Property strIR_ADDR1 As String
        Public Property strIR_ADDR2 As String
        Public Property strIR_ADDR3 As String
    End Class

    ''' <summary>A sales slip (売上伝票).</summary>
    Public Class UriageDenp
        Public Property Kyaku As Long
        Public Property ReceiveTanto As Long
        Public Property Tender As Integer
        Public Property SDate As Integer
        Public Property DDate As Integer
        Public Property ReceiveSeqNo As Integer
        Public Property Memo1 As String
        Public Property Memo2 As String
        ''' <summary>The fares (運賃) charged on the slip.</summary>
        Public Property Fares As New List(Of Decimal)
        Public Property Details As New List(Of UriageDetail)

        Public Function GetTotalFare() As Decimal
            Return Fares.Sum()
        End Function
    End Class

    Public Class UriageDetail
        Public Property MeisaiKubn As MeisaiKubn
        Public Property intDENP As Integer
        Public Property intREGNO As Integer
        Public Property intNibSeq1 As Integer
        Public Property intS_DATE As Integer
        Public Property intTENPO As Integer
        Public Property lngKYAKU As Long
        Public Property lngTANTO As Long
        Public Property intBUMON As Integer
        Public Property intHSKUBN As Integer
        Public Property intTAXKUBN As Integer
        Public Property intEDI_TORI_CD As Integer
        Public Property lngJAN As Long
        Public Property strHINBAN As String
        Public Property strSNM As String
        Public Property strCOLONAME As String
        Public Property strSIZENAME As String
        Public Property strTANINM As String
        Public Property strMEMO1 As String
        Public Property strOPEN1 As String
        Public Property strEDI_SYA As String
        Public Property strEDI_TEN As String
        Public Property strEDI_KIKAKU As String
        Public Property strBUNRUICD As String
        Public Property strDENPKUBN As String
        Public Property strTORINM As String
        Public Property decTEIKA As Decimal
        Public Property decKOSU As Decimal
        Public Property decIRISUU As Decimal
        Public Property decHAKOSUU As Decimal
        Public Property decURKIN As Decimal
        Public Property decURKINS As Decimal
        Public Property decURKEN As Decimal
        Public Property decURKES As Decimal
        Public Property decKEI As Decimal
        Public Property decZEI As Decimal
    End Class

    ''' <summary>Customer master lookups (table KMF, key CCD).</summary>
    Public Class KmfDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function FindByCcd(ccd As Long) As clsKMF.mclsKMF.Data?
            Return commDB.Find(Of clsKMF.mclsKMF.Data)("KMF", "CCD", ccd)
        End Function
    End Class

    ''' <summary>Staff master lookups (table TANTO, key CD).</summary>
    Public Class TantoDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(cd As Long) As clsTANTO.mclsTANTO.Data?
            Return commDB.Find(Of clsTANTO.mclsTANTO.Data)("TANTO", "CD", cd)
        End Function
    End Class

    ''' <summary>Department master lookups (table BUMON, key CD).</summary>
    Public Class BumonDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(cd As Integer) As clsBUMON.mclsBUMON.Data?
            Return commDB.Find(Of clsBUMON.mclsBUMON.Data)("BUMON", "CD", cd)
        End Function
    End Class

    ''' <summary>Name master lookups (table SNAME, keys KBN and CD).</summary>
    Public Class SnameDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(kbn As Integer, cd As Integer) As clsSNAME.mclsSNAME.Data?
            Return commDB.Find(Of clsSNAME.mclsSNAME.Data)("SNAME", "KBN", kbn, "CD", cd)
        End Function
    End Class

    ''' <summary>System master lookups (table SYSTM, key KAISYA).</summary>
    Public Class SystmDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(kaisya As Integer) As clsSYSTM.mclsSYSTM.Data?
            Return commDB.Find(Of clsSYSTM.mclsSYSTM.Data)("SYSTM", "KAISYA", kaisya)
        End Function
    End Class

    ''' <summary>Store master lookups (table TENPO, key CD).</summary>
    Public Class TenpoDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(cd As Integer) As clsTENPO.mclsTENPO.Data?
            Return commDB.Find(Of clsTENPO.mclsTENPO.Data)("TENPO", "CD", cd)
        End Function
    End Class

    ''' <summary>Supplier master lookups (table SIIRE, key CD).</summary>
    Public Class SiireDao
        Private ReadOnly commDB As clsCommDB.mclsCommDB
        Public Sub New(commDB As clsCommDB.mclsCommDB)
            Me.commDB = commDB
        End Sub
        Public Function Find(cd As Integer) As clsSIIRE.mclsSIIRE.Data?
            Return commDB.Find(Of clsSIIRE.mclsSIIRE.Data)("SIIRE", "CD", cd)
        End Function
    End Class

End Namespace
