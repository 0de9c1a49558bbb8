Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnEskiKaydedilenToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ActionContext

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa1
        End Function

    End Class

    Friend NotInheritable Class ActionDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Panel)
            form.Panel2 = value
        End Sub

    End Class

    Friend NotInheritable Class ActionEditor

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Friend NotInheritable Class ActionOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class ActionScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Friend NotInheritable Class ActionStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

End Namespace
