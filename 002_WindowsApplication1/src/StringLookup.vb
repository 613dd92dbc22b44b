' Stand-in for the program's hidden-string lookup. The real strings are not part of this
' repository and are not decoded here: each id gives back its own decimal text as a token, so
' equal ids give equal strings and different ids different ones.
Module StringLookup

    Public Function GetString(ByVal id As Integer) As String
        Return id.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function ac(ByVal id As Integer) As String
        Return GetString(id)
    End Function

    Public Function GetText(ByVal id As Integer) As String
        Return GetString(id)
    End Function
End Module
