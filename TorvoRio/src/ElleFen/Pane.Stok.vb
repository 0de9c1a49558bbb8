Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Pane

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

    Friend NotInheritable Class PaneContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Button)
            form.Button_Kaydet = value
        End Sub

    End Class

    Friend NotInheritable Class PaneDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewButtonColumn
            Return form.C_GRUP_SIL
        End Function

    End Class

    Friend NotInheritable Class PaneEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

    Friend NotInheritable Class PaneFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class PaneInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Button)
            form.Button_Kaydet_AraGrup = value
        End Sub

    End Class

    Friend NotInheritable Class PaneSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class PaneStreamPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class PaneTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
