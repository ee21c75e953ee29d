' Stand-in: the table of hidden strings and numbers behind these calls is not in this source.
' It decodes nothing and answers every key with String.Empty where T is String, else T's default.
Namespace Records
Friend NotInheritable Class ValueProvider

Friend Shared Function Obtain(Of T)(ByVal key As Integer) As T
    If GetType(T) Is GetType(String) Then Return CType(CObj(String.Empty), T)
    Return Nothing
End Function

Friend Shared Function Retrieve(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Fetch(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Lookup(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Resolve(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Read(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Acquire(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function

Friend Shared Function Extract(Of T)(ByVal key As Integer) As T
    Return Obtain(Of T)(key)
End Function
End Class
End Namespace
