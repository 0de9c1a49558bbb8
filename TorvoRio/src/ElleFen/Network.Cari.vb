Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_EKLE
        End Function

    End Class

    Friend NotInheritable Class NetworkOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LBL_CARIBAKIYE
        End Function

    End Class

    Friend NotInheritable Class NetworkSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

End Namespace
