' Keeps one key and checks whether the first element of split input equals it, so parts needs at
' least one element.
Namespace Records
Friend NotInheritable Class Filter
Public Key As String

Public Sub New(ByVal source As Filter)
    If source Is Nothing Then Return
    Me.Key = source.Key
End Sub

Friend Function Validate(ByVal parts() As String) As Boolean
    Return Me.Key = parts(0)
End Function
End Class
End Namespace
