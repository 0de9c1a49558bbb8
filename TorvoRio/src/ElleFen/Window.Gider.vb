Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class WindowInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator8 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class WindowTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

End Namespace
