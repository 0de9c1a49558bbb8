Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryContextToolboxLayout

        Friend Shared Function SplitMenu() As Guncelleme
            Return New Guncelleme()
        End Function

    End Class

End Namespace
