Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LBL_CARIBAKIYE = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ACIKLAMA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_UNVANI
        End Function

    End Class

    Friend NotInheritable Class MenuTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.TümHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
