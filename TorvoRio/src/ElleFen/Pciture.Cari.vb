Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_BankayaGelen
        End Function

    End Class

    Friend NotInheritable Class PcitureResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

End Namespace
