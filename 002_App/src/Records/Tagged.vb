' Keeps one label and checks whether the third element of split input equals it, so parts needs at
' least three elements.
Namespace Records
Friend NotInheritable Class Tagged
Public Label As String

Public Sub New(ByVal source As Tagged)
    If source Is Nothing Then Return
    Me.Label = source.Label
End Sub

Friend Function Check(ByVal parts() As String) As Boolean
    Return Me.Label = parts(2)
End Function
End Class
End Namespace
