Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientAttribute

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Cari
        End Function

    End Class

    Friend NotInheritable Class ClientConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.AçıklamaAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ClientInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ClientInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Button)
            form.Button_Vazgec = value
        End Sub

    End Class

    Friend NotInheritable Class ClientListConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator13
        End Function

    End Class

    Friend NotInheritable Class ClientSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class ClientSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_CariSec
        End Function

    End Class

End Namespace
