Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ToolbarScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator1 = value
        End Sub

    End Class

End Namespace
