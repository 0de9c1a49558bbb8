Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label2
        End Function

    End Class

End Namespace
