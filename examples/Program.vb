Imports System.Xml.Serialization
Imports GrapeCity.ActiveReports
Imports SolvaRo

''' <summary>
''' Plays the order-entry program's part: loads the masters and a slip (an order or a sale, as
''' XmlSerializer writes them), builds the chosen slips and reports, and previews, prints or
''' exports them through one RptPrint.
''' </summary>
Module Program

    Private Const Usage As String =
        "usage: SolvaRo.Example.exe MASTERS.xml SLIP.xml DOCUMENT... [--no-amounts] (preview [RESOLUTION] | print [PRINTER] | pdf FILE)" & vbLf &
        "  DOCUMENT: delivery, order, direct, shipment (from an order); delivery, unification (from a sale)"

    ''' <summary>
    ''' Only the first "preview", "print" or "pdf" counts, and every argument from the third up to
    ''' it is a document name. None found gives -1, which the check below rejects. For example
    ''' "m.xml s.xml delivery order pdf out.pdf" gives 4.
    ''' </summary>
    <STAThread>
    Function Main(args As String()) As Integer
        Dim outputAt = Array.FindIndex(args, Function(a) a = "preview" OrElse a = "print" OrElse a = "pdf")
        ' At least one document must come before the output word, and pdf needs a file name after
        ' it.
        If args.Length < 3 OrElse outputAt < 3 OrElse (args(outputAt) = "pdf" AndAlso outputAt = args.Length - 1) Then
            Console.Error.WriteLine(Usage)
            Return 2
        End If
        Dim commDB As New clsCommDB.mclsCommDB(args(0))
        Dim slip As Object = LoadSlip(args(1))
        Dim documents = args.Skip(2).Take(outputAt - 2).Where(Function(a) a <> "--no-amounts").ToList()
        ' Contains searches every argument, so the flag also takes effect when it comes after the
        ' output word.
        Dim amountVisible = Not args.Contains("--no-amounts")

        Dim reports As New List(Of SectionReport)()
        For Each documentName In documents
            Dim report = MakeReport(documentName, slip, commDB, amountVisible)
            If report Is Nothing Then
                ' An unknown document name also lands here, since MakeReport gives Nothing for it.
                ' Once any name fails, nothing is output.
                Console.Error.WriteLine("'{0}' cannot be made from {1}.", documentName, If(TypeOf slip Is clsQFLA.JucyuDenp, "an order", "a sale"))
                Return 2
            End If
            reports.Add(report)
        Next

        ' This is Nothing when the output word is last, and preview then uses 1280. A resolution
        ' that is not a number makes CInt throw.
        Dim argument = If(outputAt + 1 < args.Length, args(outputAt + 1), Nothing)
        Select Case args(outputAt)
            Case "preview"
                Call New RptPrint(reports).Preview(If(argument Is Nothing, 1280, CInt(argument)))
            Case "print"
                Call New RptPrint(reports).Print(argument)
            Case "pdf"
                Call New RptPrint(reports).PrintToPdf(argument)
                Console.WriteLine("wrote " & argument)
        End Select
        Return 0
    End Function

    Private Function LoadSlip(path As String) As Object
        ' The file is opened twice: first to read the root element's name, which picks the type,
        ' and then to deserialize it.
        Dim root = Xml.Linq.XDocument.Load(path).Root.Name.LocalName
        ' Any root other than UriageDenp is read as JucyuDenp, and XmlSerializer throws if the
        ' root matches neither type.
        Dim slipType = If(root = NameOf(clsQFLA.UriageDenp), GetType(clsQFLA.UriageDenp), GetType(clsQFLA.JucyuDenp))
        Using reader = IO.File.OpenRead(path)
            Return New XmlSerializer(slipType).Deserialize(reader)
        End Using
    End Function

    ''' <summary>The report of one document with its rows, or Nothing where the slip's kind cannot give it.</summary>
    Private Function MakeReport(document As String, slip As Object, commDB As clsCommDB.mclsCommDB, amountVisible As Boolean) As SectionReport
        Dim order = TryCast(slip, clsQFLA.JucyuDenp)
        Dim sale = TryCast(slip, clsQFLA.UriageDenp)
        Select Case document
            Case "delivery"
                Dim report As New ReportDeliverySlip()
                ' Delivery is the only document that either kind of slip can give. The If picks
                ' the DeliverySlip constructor that matches the slip's type.
                report.DataSource = If(order IsNot Nothing, New DeliverySlip(order, commDB), New DeliverySlip(sale, commDB)).Data
                ' Only this report takes AmountVisible, so --no-amounts changes nothing on the
                ' other documents.
                report.AmountVisible = amountVisible
                Return report
            Case "order"
                If order Is Nothing Then Return Nothing
                Return New ReportOrderSlip() With {.DataSource = New OrderSlip(order, commDB).Data}
            Case "direct"
                If order Is Nothing Then Return Nothing
                Return New ReportDirectOrderSlip() With {.DataSource = New DirectOrderSlip(order, commDB).Data}
            Case "shipment"
                If order Is Nothing Then Return Nothing
                Return New ReportShipmentSlip() With {.DataSource = New ShipmentSlip(order, commDB).Data}
            Case "unification"
                If sale Is Nothing Then Return Nothing
                Return New ReportUnificationSlip() With {.DataSource = New UnificationSlip(sale, commDB).Data}
        End Select
        ' Names outside the five cases fall through to here.
        Return Nothing
    End Function

End Module
