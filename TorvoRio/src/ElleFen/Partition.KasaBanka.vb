Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class PartitionDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_GiderEkle = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_EKLE = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_IptalSil = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridView
            Return form.DGV_BANKA
        End Function

    End Class

    Friend NotInheritable Class PartitionSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_Kodu = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridView
            Return form.DGV_KASA
        End Function

    End Class

End Namespace
