''' <summary>
''' Stands in for the hidden table of strings that the first commit lacks. Every entry gives the
''' empty string.
''' </summary>
Friend NotInheritable Class ProjectOptions

    Friend Shared Function SplitMenu(ByVal index As Integer) As String
        Return String.Empty
    End Function

End Class
