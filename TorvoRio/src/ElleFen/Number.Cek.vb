Namespace ElleFen

    Friend NotInheritable Class NumberResources

        Friend Shared Function GetNumber(ByVal key As Integer) As Integer
            Return IconSet.SplitMenu(key)
        End Function

    End Class

End Namespace
