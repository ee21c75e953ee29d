' Holds an integer limit and a Metrics reference, and tests the fourth field of split input
' against the limit.
Namespace Records
Friend NotInheritable Class Rule
Public Limit As Integer
Public Measure As Metrics
Public Predicate As System.Predicate(Of String())

Public Sub New(ByVal source As Rule)
    If source Is Nothing Then Return
    Me.Limit = source.Limit
End Sub

''' <summary>
''' CInt("12") against Limit 10 gives True; a non-numeric fourth field makes CInt throw.
''' </summary>
Friend Function ExceedsLimit(ByVal parts() As String) As Boolean
    Return CInt(parts(3)) > Me.Limit
End Function
End Class
End Namespace
