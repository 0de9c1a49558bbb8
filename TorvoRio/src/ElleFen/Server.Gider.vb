Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ServerAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component8 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ServerDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_EvrakNo = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ServerInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Label
            Return form.LBL_GIDER_TUTARI
        End Function

    End Class

    Partial Friend NotInheritable Class ServerScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator9 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ServerSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

End Namespace
