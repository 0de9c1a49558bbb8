Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class TreeHelper

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class TreeInvoker

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class TreeNodeListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class TreeNodeQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.AlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class TreeNodeScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Tanimlar = value
        End Sub

    End Class

End Namespace
