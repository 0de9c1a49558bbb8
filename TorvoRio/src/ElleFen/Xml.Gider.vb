Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class XmlFileSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_DetayliAra = value
        End Sub

    End Class

End Namespace
