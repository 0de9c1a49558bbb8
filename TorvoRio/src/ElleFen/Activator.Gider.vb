Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ActivatorCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Partial Friend NotInheritable Class ActivatorContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sil
        End Function

    End Class

    Partial Friend NotInheritable Class ActivatorFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ActivatorQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.ListeDizaynToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ActivatorStack

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_SonOdenenGiderTarihi
        End Function

    End Class

    Partial Friend NotInheritable Class ActivatorStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator8
        End Function

    End Class

End Namespace
