Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueListPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueLoader

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_StokAdi
        End Function

    End Class

    Partial Friend NotInheritable Class QueueStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As CheckBox)
            form.CheckBox2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewButtonColumn)
            form.DataGridViewButtonColumn2 = value
        End Sub

    End Class

End Namespace
