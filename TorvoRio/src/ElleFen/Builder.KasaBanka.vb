Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Label)
            form.LBL_CIKANTUTAR = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_BankaSec = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.TümHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class BuilderListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonÜçAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class BuilderSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel5 = value
        End Sub

    End Class

End Namespace
