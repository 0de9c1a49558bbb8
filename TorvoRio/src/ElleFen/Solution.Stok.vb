Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class SolutionManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridView)
            form.DGV_STOK = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As DataGridViewButtonColumn)
            form.C_GRUP_SIL = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionProvider

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_TEXT
            Return form.Text_Tur
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.LABEL_STOKBILGI
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionTree

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DCF_TEXT
            Return form.Text_SatisFiyati2
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionTreeProjectScope

        Friend Shared Function SplitMenu(ByVal form As STOK_HAREKETLER) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

End Namespace
