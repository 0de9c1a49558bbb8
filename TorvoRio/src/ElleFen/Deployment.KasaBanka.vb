Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

End Namespace
