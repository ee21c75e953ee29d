' Holds a tag and two integers that the Record and Snapshot summary strings combine into formatted
' numbers.
Namespace Records
Friend NotInheritable Class Metrics
Public Tag As String
Public Weight As Integer
Public Depth As Integer

Public Sub New(ByVal source As Metrics)
    If source Is Nothing Then Return

    Me.Tag = source.Tag
    Me.Weight = source.Weight
    Me.Depth = source.Depth
End Sub

End Class
End Namespace
