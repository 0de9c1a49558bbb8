Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class VectorAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.BANKA_EKRANI
        End Function

    End Class

    Friend NotInheritable Class VectorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator20 = value
        End Sub

    End Class

    Friend NotInheritable Class VectorDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Friend NotInheritable Class VectorDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.AçıklamaAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class VectorHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnEskiKaydedilenToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class VectorOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator12
        End Function

    End Class

    Friend NotInheritable Class VectorTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.AçıklamaAkfabetikZAToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class VectorTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

End Namespace
