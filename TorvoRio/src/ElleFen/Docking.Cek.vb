Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPane

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridView
            Return form.DGV_ISLEMLER
        End Function

    End Class

    Friend NotInheritable Class DockingPaneFactoryProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DCF_TEXT)
            form.Text_Tutar = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneLoaderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label14 = value
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneManagerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView)
            dizayn.CEK_SENET_LISTESI_DIZAYN_GUNCELLE(grid)
        End Sub

    End Class

    Friend NotInheritable Class DockingPaneScope

        Friend Shared Function SplitMenu(ByVal value As Integer) As Decimal
            Return Convert.ToDecimal(value)
        End Function

    End Class

    Friend NotInheritable Class DockingPaneScopeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

End Namespace
