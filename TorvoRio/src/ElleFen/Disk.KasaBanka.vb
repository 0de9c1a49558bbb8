Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class DiskConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Friend NotInheritable Class DiskDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_TOPLAMYATIRILAN
        End Function

    End Class

    Friend NotInheritable Class DiskHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class DiskProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Label
            Return form.LBL_KASATOPLAMI
        End Function

    End Class

    Friend NotInheritable Class DiskSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DiskSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

End Namespace
