Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class PartitionTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal guncelleme As Guncelleme) As Boolean
            Return guncelleme.GUNCELLEME_DENETLE()
        End Function

    End Class

End Namespace
