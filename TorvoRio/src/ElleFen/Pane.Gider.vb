Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PaneInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator6 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PaneSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

    Partial Friend NotInheritable Class PaneStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

End Namespace
