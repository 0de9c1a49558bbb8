Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Friend NotInheritable Class ConnectionScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

End Namespace
