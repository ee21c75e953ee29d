' Pairs a title and priority with a Container and builds a display string from them and from the
' Metrics under Details.Rules.Measure.
Namespace Records
Friend NotInheritable Class Snapshot
Public Title As String
Public Priority As Integer
Public Details As Container

''' <summary>
''' Details is not copied and stays Nothing, so Summary needs it assigned before use.
''' </summary>
Public Sub New(ByVal source As Snapshot)
    If source Is Nothing Then Return

    Me.Title = source.Title
    Me.Priority = source.Priority
End Sub

''' <summary>
''' Generates a string that shows everything needed to correctly create the Function instance.
''' </summary>
Friend Function Summary() As String
    ' The same ValueProvider string is placed both before Title and after Tag. With Priority 1,
    ' Weight 4 and Depth 2 the numbers are (1+4) Xor 2 = 7 and 4 Xor 2 = 6.
    Return String.Concat(New String() {ValueProvider.Fetch(Of String)(2003698565), Me.Title, Me.Details.Rules.Measure.Tag, ValueProvider.Fetch(Of String)(2003698565), FormatNumber((Me.Priority + Me.Details.Rules.Measure.Weight) Xor Me.Details.Rules.Measure.Depth, 0, TriState.True, ValueProvider.Resolve(Of Integer)(1788054495), TriState.True), ValueProvider.Lookup(Of String)(162255149), FormatNumber(Me.Details.Rules.Measure.Weight Xor Me.Details.Rules.Measure.Depth, 0, TriState.True, ValueProvider.Lookup(Of Integer)(2024942456), TriState.True), ValueProvider.Read(Of String)(-701574151)})
End Function
End Class
End Namespace
