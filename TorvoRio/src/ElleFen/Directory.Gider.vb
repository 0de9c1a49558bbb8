Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DirectoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    ' A component class of the lost library; GIDERLER_ANA creates three and uses none of them.
    Friend Class DirectoryEditor
        Inherits System.ComponentModel.Component

    End Class

    Partial Friend NotInheritable Class DirectoryEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DirectoryTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Banka_Tahsilat_Odeme = value
        End Sub

    End Class

End Namespace
