Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ContextAttribute

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_VADESAAT
        End Function

    End Class

    Partial Friend NotInheritable Class ContextAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

    Partial Friend NotInheritable Class ContextStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Partial Friend NotInheritable Class ContextTable

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_VADE
        End Function

    End Class

    Partial Friend NotInheritable Class ContextTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

End Namespace
