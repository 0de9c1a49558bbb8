Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

    Friend NotInheritable Class WindowLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Friend NotInheritable Class WindowManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_VirmanGiris = value
        End Sub

    End Class

    Friend NotInheritable Class WindowScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label11
        End Function

    End Class

End Namespace
