Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MemoryAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.LBL_TOPLAMKAYIT = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryDictionary

        Friend Shared Function SplitMenu(ByVal form As KASA_KARTI_EKLE) As DC_TEXT
            Return form.Text_KasaAdi
        End Function

    End Class

    Friend NotInheritable Class MemoryEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.TümHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Adı
        End Function

    End Class

    Friend NotInheritable Class MemoryListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

    Friend NotInheritable Class MemorySiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class MemoryStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_CariOdeme = value
        End Sub

    End Class

End Namespace
