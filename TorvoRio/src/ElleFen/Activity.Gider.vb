Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActivityFactory

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_EnYuksekOdenenTutar
        End Function

    End Class

    Partial Friend NotInheritable Class ActivityFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala
        End Function

    End Class

    Partial Friend NotInheritable Class ActivityOptions

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Partial Friend NotInheritable Class ActivityOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator1
        End Function

    End Class

End Namespace
