Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ProcessOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

End Namespace
