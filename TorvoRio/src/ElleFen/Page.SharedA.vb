Namespace ElleFen

    Friend NotInheritable Class PageTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal listener As ActionProvider.IconScope) As Boolean
            Return listeners.Remove(listener)
        End Function

    End Class

End Namespace
