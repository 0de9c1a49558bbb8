Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYüksekGirenTutarToolStripMenuItem
        End Function

    End Class

End Namespace
