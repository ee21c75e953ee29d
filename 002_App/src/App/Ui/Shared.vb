' Two tuple subclasses keep a fixed set of read-only items and add one more value that can still
' be changed after construction.
Namespace App.Ui

Friend Class ValueHolder(Of T0, T1, T2, T3)
    Inherits System.Tuple(Of T0, T1, T2)
    Friend Sub New(ByVal item1 As T0, ByVal item2 As T1, ByVal item3 As T2, ByVal item4 As T3)
        MyBase.New(item1, item2, item3)
        ' The fourth value is kept outside the tuple, so Tuple's equality and hash code ignore it.
        SetValue(item4)
    End Sub

    Private storedValue As T3

    Public Function GetValue() As T3
        Return storedValue
    End Function

    Public Sub SetValue(ByVal value As T3)
        storedValue = value
    End Sub
End Class

Friend Class WideValueHolder(Of T0, T1, T2, T3, T4, T5)
    Inherits System.Tuple(Of T0, T1, T2, T3, T4)
    Friend Sub New(ByVal item1 As T0, ByVal item2 As T1, ByVal item3 As T2, ByVal item4 As T3, ByVal item5 As T4, ByVal item6 As T5)
        MyBase.New(item1, item2, item3, item4, item5)
        ' Likewise, item6 is kept apart from the five tuple items, and SetValue can replace it
        ' later.
        SetValue(item6)
    End Sub

    Private storedValue As T5

    Public Function GetValue() As T5
        Return storedValue
    End Function

    Public Sub SetValue(ByVal value As T5)
        storedValue = value
    End Sub
End Class

End Namespace
