Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FileLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

    Friend NotInheritable Class FileSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.SonİkiHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class FileTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator14 = value
        End Sub

    End Class

End Namespace
