Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.ÖnceYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

End Namespace
