' Stand-in for the section-report engine's style sheet library: named style rules that a
' control's ClassName starts from.

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Style As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property ParentName As String

        Public Sub New(style As String, name As String, Optional parentName As String = Nothing)
            Me.Style = style
            Me.Name = name
            Me.ParentName = parentName
        End Sub
    End Class

    Public Class StyleSheet
        Inherits List(Of StyleSheetRule)

        ''' <summary>The style of a rule after its parents' styles, so its own entries win.</summary>
        Friend Function Resolve(name As String) As String
            Dim rule = Me.LastOrDefault(Function(r) r.Name = name)
            If rule Is Nothing Then Return String.Empty
            If String.IsNullOrEmpty(rule.ParentName) OrElse rule.ParentName = name Then Return rule.Style
            Return Resolve(rule.ParentName) & ";" & rule.Style
        End Function
    End Class

End Namespace
