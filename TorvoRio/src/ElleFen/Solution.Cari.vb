Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class SolutionHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_BankadanGonderilen = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LBL_GIRIS
        End Function

    End Class

End Namespace
