' Stand-in for the order system's clsCommDB library: the database connection that SolvaRo's
' callers hand in. The database cannot be had here, so the masters and the company setting are
' read from one XML data file into a DataSet (one table per master, see README.md).
Imports System.Reflection

Namespace clsCommDB

    Public Class mclsCommDB

        Private ReadOnly tables As DataSet

        ''' <summary>The settings read from the data file's Xml初期設定 table.</summary>
        Public ReadOnly Property Xml初期設定 As XmlSettings

        Public Sub New(dataFile As String)
            tables = New DataSet()
            tables.ReadXml(dataFile)
            Xml初期設定 = New XmlSettings With {
                .Xml会社 = CInt(tables.Tables("Xml初期設定").Rows(0)("Xml会社"))}
        End Sub

        ''' <summary>
        ''' The first row of a master table whose key columns hold the given values, copied into a
        ''' record of type T field by field (a column per field of the same name); Nothing when no
        ''' row matches. keyValues alternates column names and values.
        ''' </summary>
        Public Function Find(Of T As Structure)(table As String, ParamArray keyValues() As Object) As T?
            If Not tables.Tables.Contains(table) Then Return Nothing
            Dim rows As DataTable = tables.Tables(table)
            For Each row As DataRow In rows.Rows
                Dim matches As Boolean = True
                For i As Integer = 0 To keyValues.Length - 1 Step 2
                    Dim column As String = CStr(keyValues(i))
                    If Not rows.Columns.Contains(column) OrElse row.IsNull(column) OrElse
                        CStr(row(column)).Trim() <> CStr(keyValues(i + 1)) Then
                        matches = False
                        Exit For
                    End If
                Next
                If matches Then
                    Dim record As ValueType = New T()
                    For Each field As FieldInfo In GetType(T).GetFields()
                        If rows.Columns.Contains(field.Name) AndAlso Not row.IsNull(field.Name) Then
                            field.SetValue(record, Convert.ChangeType(row(field.Name), field.FieldType))
                        End If
                    Next
                    Return CType(record, T)
                End If
            Next
            Return Nothing
        End Function

        Public Class XmlSettings
            ''' <summary>The company code that the system master is keyed by.</summary>
            Public Property Xml会社 As Integer
        End Class
    End Class

End Namespace
