' Pairs a name and rank with a Container and builds a display string from them and from the
' Metrics reached through Extra.Rules.Measure.
Namespace Records
Friend NotInheritable Class Record
Public Name As String
Public Rank As Integer
Public Extra As Container

''' <summary>
''' Copies Name and Rank only; Extra stays Nothing, so Description fails on the copy until Extra is
''' assigned.
''' </summary>
Public Sub New(ByVal source As Record)
    If source Is Nothing Then Return

    Me.Name = source.Name
    Me.Rank = source.Rank
End Sub

''' <summary>
''' Generates a string that shows everything needed to correctly create the UnaryOperator instance.
''' </summary>
Friend Function Description() As String
    ' Extra, its Rules and their Measure must all be set. With Rank 3, Weight 5 and Depth 6 the
    ' numbers are (3+5) Xor 6 = 14 and 5 Xor 6 = 3, each shown with no decimals and with digit
    ' grouping.
    Return String.Concat(New String() {ValueProvider.Retrieve(Of String)(-729513388), Me.Name, Me.Extra.Rules.Measure.Tag, ValueProvider.Obtain(Of String)(-1293295765), FormatNumber((Me.Rank + Me.Extra.Rules.Measure.Weight) Xor Me.Extra.Rules.Measure.Depth, 0, TriState.True, ValueProvider.Acquire(Of Integer)(161193427), TriState.True), ValueProvider.Retrieve(Of String)(302260946), FormatNumber(Me.Extra.Rules.Measure.Weight Xor Me.Extra.Rules.Measure.Depth, 0, TriState.True, ValueProvider.Extract(Of Integer)(1611719103), TriState.True), ValueProvider.Lookup(Of String)(-1009118686)})
End Function
End Class
End Namespace
