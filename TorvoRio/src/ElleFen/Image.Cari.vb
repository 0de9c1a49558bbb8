Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ImageAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class ImageListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_IptalSil = value
        End Sub

    End Class

    Friend NotInheritable Class ImageLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARIKODU = value
        End Sub

    End Class

    Friend NotInheritable Class ImageResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_NakitTahsilat
        End Function

    End Class

    Friend NotInheritable Class ImageSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.Label5
        End Function

    End Class

End Namespace
