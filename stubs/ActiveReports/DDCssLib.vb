' Stand-in for ActiveReports' DDCssLib: the report's style sheet of named CSS rules, written from
' BankPaider's reports. The "Normal" rule gives text controls what their own Style leaves unset.

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Text As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property BaseName As String

        Public Sub New(ByVal text As String, ByVal name As String, Optional ByVal baseName As String = Nothing)
            Me.Text = text
            Me.Name = name
            Me.BaseName = baseName
        End Sub
    End Class

    Public Class StyleSheet
        Private ReadOnly mRules As New List(Of StyleSheetRule)

        Public Sub Add(ByVal rule As StyleSheetRule)
            mRules.RemoveAll(Function(r) String.Equals(r.Name, rule.Name, StringComparison.OrdinalIgnoreCase))
            mRules.Add(rule)
        End Sub

        ''' <summary>The rule's CSS text after its base rules' text, or "" when there is no such rule.</summary>
        Friend Function FullText(ByVal name As String) As String
            Dim r = mRules.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
            If r Is Nothing Then Return ""
            If String.IsNullOrEmpty(r.BaseName) OrElse String.Equals(r.BaseName, name, StringComparison.OrdinalIgnoreCase) Then Return r.Text
            Return FullText(r.BaseName) & ";" & r.Text
        End Function
    End Class

End Namespace
