Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator19 = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class BuilderSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanCikis = value
        End Sub

    End Class

End Namespace
