Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonBirYıldakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
