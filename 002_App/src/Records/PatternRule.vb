' Tests split input against a value captured by a regular-expression match, with the group chosen
' through ValueProvider.
Namespace Records
Friend NotInheritable Class PatternRule
Public Match As System.Text.RegularExpressions.Match
Public Predicate As System.Predicate(Of String())

''' <summary>
''' Copies Match but not Predicate.
''' </summary>
Public Sub New(ByVal source As PatternRule)
    If source Is Nothing Then Return
    Me.Match = source.Match
End Sub


''' <summary>
''' Match must be set before this runs, and parts needs at least one element.
''' </summary>
Friend Function MatchesPattern(ByVal parts() As String) As Boolean
    Return parts(0) = Me.Match.Groups(ValueProvider.Obtain(Of String)(1775689246)).Value
End Function
End Class
End Namespace
