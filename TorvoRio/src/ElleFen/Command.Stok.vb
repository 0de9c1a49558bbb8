Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.EnAzSatılanlarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class CommandDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label19
        End Function

    End Class

    Friend NotInheritable Class CommandSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_SatisFiyati
        End Function

    End Class

    Friend NotInheritable Class CommandSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.DataGridViewTextBoxColumn2
        End Function

    End Class

    Friend NotInheritable Class CommandTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Button)
            form.Button_Kaydet_Grup = value
        End Sub

    End Class

End Namespace
