' Stand-ins for the order system's master record types (clsKMF, clsTANTO, clsBUMON, clsSNAME,
' clsSIIRE, clsSYSTM, clsTENPO): only the fields that SolvaRo reads. The DAOs in clsQFLA.vb fill
' them from the columns of the same name in the data file.

Namespace clsKMF
    ''' <summary>Customer master.</summary>
    Public Class mclsKMF
        Public Structure Data
            Public mstrNM As String
            Public mstrNM2 As String
            Public mstrTEL As String
            Public mstrZIPCD As String
            Public mstrADDR1 As String
            Public mstrADDR2 As String
            Public mstrADDR3 As String
            Public mintTAXKUBN As Integer
            Public mstrUKAICD As String
            Public mstrUTENCD As String
        End Structure
    End Class
End Namespace

Namespace clsTANTO
    ''' <summary>Staff master.</summary>
    Public Class mclsTANTO
        Public Structure Data
            Public mstrNM As String
        End Structure
    End Class
End Namespace

Namespace clsBUMON
    ''' <summary>Department master.</summary>
    Public Class mclsBUMON
        Public Structure Data
            Public mstrNM As String
        End Structure
    End Class
End Namespace

Namespace clsSNAME
    ''' <summary>Name master, keyed by kind and code.</summary>
    Public Class mclsSNAME
        Public Structure Data
            Public mstrNM As String
            Public mstrNM2 As String
        End Structure
    End Class
End Namespace

Namespace clsSIIRE
    ''' <summary>Supplier master.</summary>
    Public Class mclsSIIRE
        Public Structure Data
            Public mstrNM As String
        End Structure
    End Class
End Namespace

Namespace clsSYSTM
    ''' <summary>System master, keyed by company.</summary>
    Public Class mclsSYSTM
        Public Structure Data
            Public mstrNM As String
        End Structure
    End Class
End Namespace

Namespace clsTENPO
    ''' <summary>Store master.</summary>
    Public Class mclsTENPO
        Public Structure Data
            Public mstrNM As String
            Public mstrZIPCD As String
            Public mstrADDR1 As String
            Public mstrADDR2 As String
            Public mstrTEL As String
            Public mstrFAX As String
        End Structure
    End Class
End Namespace
