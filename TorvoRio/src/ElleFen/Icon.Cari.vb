Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class IconSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.AçıklamaAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class IconSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

End Namespace
