Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class SymbolStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.EnYuksekTutarToolStripMenuItem = value
        End Sub

    End Class

End Namespace
