' Holds a text key and a linked Rule, and checks whether split input starts with that key.
Namespace Records
Friend NotInheritable Class Container
Public Text As String
Public Rules As Rule

''' <summary>
''' Copies only Text, so Rules stays Nothing on the copy.
''' </summary>
Public Sub New(ByVal source As Container)
    If source Is Nothing Then Return

    Me.Text = source.Text
End Sub

Friend Function Matches(ByVal parts() As String) As Boolean
    Return Me.Text = parts(0)
End Function
End Class
End Namespace
