Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Toolbar

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_AlisFiyati
        End Function

    End Class

    Friend NotInheritable Class ToolbarCollection

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DC_COMBO)
            form.Combo_Alt_Grup_AraGruplar = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarConverterPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridView)
            form.DGV_ALT_GRUP = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Friend NotInheritable Class ToolbarDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal label As Label, ByVal value As Boolean)
            label.AutoSize = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label18 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_BIRIM
        End Function

    End Class

    Friend NotInheritable Class ToolbarSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Label)
            form.LBL_LISTEADET = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label26 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewButtonColumn
            Return form.C_BIRIM_SIL
        End Function

    End Class

    Friend NotInheritable Class ToolbarStack

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridView
            Return form.DGV_GRUP
        End Function

    End Class

    Friend NotInheritable Class ToolbarTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DateTimePicker)
            form.DT_SAAT = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarTree

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DC_COMBO
            Return form.Combo_Cari1
        End Function

    End Class

End Namespace
