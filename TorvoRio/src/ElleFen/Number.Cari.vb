Namespace ElleFen

    Friend NotInheritable Class NumberTable

        Friend Shared Function Item(ByVal key As Integer) As Integer
            Return IconSet.SplitMenu(key)
        End Function

    End Class

End Namespace
