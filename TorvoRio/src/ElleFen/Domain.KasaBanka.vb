Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DomainCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator16 = value
        End Sub

    End Class

    Friend NotInheritable Class DomainConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label4
        End Function

    End Class

    Friend NotInheritable Class DomainConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

    Friend NotInheritable Class DomainEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Kasa_Sec
        End Function

    End Class

    Friend NotInheritable Class DomainFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class DomainSet

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

    Friend NotInheritable Class DomainTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

End Namespace
