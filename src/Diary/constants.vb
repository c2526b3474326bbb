' Holds two shared arrays of fixed values: grades and absence labels.
Namespace diary
Public Class constants

    ''' <summary>
    ''' Consecutive integers 2 through 6, five entries.
    ''' </summary>
    Public Shared grades As Integer() = New Integer() {2, 3, 4, 5, 6}
    Public Shared absence As String() = New String() {"1/3", "пълно", ""}

End Class
End Namespace
