Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SolutionContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

    Friend NotInheritable Class SolutionConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_BANKAADI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class SolutionStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator16
        End Function

    End Class

    Partial Friend NotInheritable Class SolutionTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

End Namespace
