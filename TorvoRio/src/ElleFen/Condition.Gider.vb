Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ConditionCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Partial Friend NotInheritable Class ConditionEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Timer)
            form.Timer1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ConditionProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

End Namespace
