Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class OptionsEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator19
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsListConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator13
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator12 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

End Namespace
