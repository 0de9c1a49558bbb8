Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_KASALAR
        End Function

    End Class

    Friend NotInheritable Class ToolbarInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator20
        End Function

    End Class

    Friend NotInheritable Class ToolbarListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_GenelGiderEkle = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Label
            Return form.LBL_CIKANTUTAR
        End Function

    End Class

    Friend NotInheritable Class ToolbarSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_KASA
        End Function

    End Class

    Friend NotInheritable Class ToolbarSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Friend NotInheritable Class ToolbarTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ÖnceEnYüksekÇıkanTutarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ToolbarTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Label)
            form.LBL_KASATOPLAMI = value
        End Sub

    End Class

    Friend NotInheritable Class ToolbarTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip2 = value
        End Sub

    End Class

End Namespace
