Namespace Records
''' <summary>
''' Shared calls that the records hand on to Visual Basic's run-time library and the framework.
''' </summary>
Friend NotInheritable Class ControlHelper

''' <summary>
''' Visual Basic's own string comparison: 0 when equal, Nothing equals "", False compares binary.
''' </summary>
Friend Shared Function CompareKey(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
    Return CompilerServices.Operators.CompareString(left, right, textCompare)
End Function

Friend Shared Function CompareFlagged(ByVal textCompare As Boolean, ByVal left As String, ByVal right As String) As Integer
    Return CompareKey(left, right, textCompare)
End Function

Friend Shared Function CompareMatch(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
    Return CompareKey(left, right, textCompare)
End Function

Friend Shared Function CompareLabel(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
    Return CompareKey(left, right, textCompare)
End Function

Friend Shared Function ParseInteger(ByVal text As String) As Integer
    Return CompilerServices.Conversions.ToInteger(text)
End Function

Friend Shared Function GroupsOf(ByVal match As Match) As GroupCollection
    Return match.Groups
End Function

Friend Shared Function GroupItem(ByVal groups As GroupCollection, ByVal name As String) As Group
    Return groups(name)
End Function

Friend Shared Function AsText(ByVal group As Group) As String
    Return group.Value
End Function

Friend Shared Function ConcatAll(ByVal parts() As String) As String
    Return String.Concat(parts)
End Function

Friend Shared Function JoinAll(ByVal parts() As String) As String
    Return ConcatAll(parts)
End Function

''' <summary>
''' Strings.FormatNumber with its own argument list.
''' </summary>
Friend Shared Function FormatQuantity(ByVal value As Object, ByVal digits As Integer, ByVal includeLeadingDigit As TriState, ByVal useParens As TriState, ByVal groupDigits As TriState) As String
    Return Strings.FormatNumber(value, digits, includeLeadingDigit, useParens, groupDigits)
End Function

Friend Shared Function FormatAmount(ByVal value As Object, ByVal digits As Integer, ByVal includeLeadingDigit As TriState, ByVal useParens As TriState, ByVal groupDigits As TriState) As String
    Return FormatQuantity(value, digits, includeLeadingDigit, useParens, groupDigits)
End Function
End Class
End Namespace
