Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ProjectLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

End Namespace
