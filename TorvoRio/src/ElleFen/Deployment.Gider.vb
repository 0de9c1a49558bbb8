Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Kasa_Tahsilat_Odeme = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

End Namespace
