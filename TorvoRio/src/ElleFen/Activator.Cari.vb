Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator19
        End Function

    End Class

    Friend NotInheritable Class ActivatorInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class ActivatorScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_UNVANI = value
        End Sub

    End Class

End Namespace
