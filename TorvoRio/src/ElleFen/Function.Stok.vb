Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FunctionFactory

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_AltBirim
        End Function

    End Class

    Friend NotInheritable Class FunctionHelperPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_BARKOD = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionSerializerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_StokSatis = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionServicePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Button
            Return form.Button_Kaydet_Tur
        End Function

    End Class

    Friend NotInheritable Class FunctionSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DC_COMBO)
            form.Combo_Cari1 = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionStream

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_Grup
        End Function

    End Class

    Friend NotInheritable Class FunctionTypeToolboxLayout

        Friend Shared Function SplitMenu() As DataGridViewButtonColumn
            Return New DataGridViewButtonColumn()
        End Function

    End Class

End Namespace
