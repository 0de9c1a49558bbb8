Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal label As Label, ByVal value As BorderStyle)
            label.BorderStyle = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewButtonColumn
            Return form.C_TUR_SIL
        End Function

    End Class

    Friend NotInheritable Class ProcessManager

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DCF_TEXT
            Return form.Text_BirimFiyat
        End Function

    End Class

    Friend NotInheritable Class ProcessProviderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabControl)
            form.TabControl2 = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessServicePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sil = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

End Namespace
