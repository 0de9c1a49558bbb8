Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StubEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Friend NotInheritable Class StubInvokerPartitionSettings

        Friend Shared Function SplitMenu() As Color
            Return Color.LightYellow
        End Function

    End Class

    Friend NotInheritable Class StubLoaderPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As GroupBox
            Return form.GroupBox5
        End Function

    End Class

    Friend NotInheritable Class StubOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_BarkodYazdir = value
        End Sub

    End Class

    Friend NotInheritable Class StubService

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_COMBO
            Return form.Combo_Alt_Grup_AraGruplar
        End Function

    End Class

    Friend NotInheritable Class StubServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As Label
            Return form.LBL_SATISTUTARI
        End Function

    End Class

    Friend NotInheritable Class StubSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As GroupBox)
            form.GroupBox3 = value
        End Sub

    End Class

End Namespace
