' Bundles three strings into one object; the constructor sets each field, and all of them stay
' publicly writable afterwards.
Namespace App.Ui
Friend NotInheritable Class TextTriple
Public Primary As String
Public Secondary As String
Public Tertiary As String

Public Sub New(ByVal primaryText As String, ByVal secondaryText As String, ByVal tertiaryText As String)
    Me.Primary = primaryText
    Me.Secondary = secondaryText
    Me.Tertiary = tertiaryText
End Sub
End Class
End Namespace
