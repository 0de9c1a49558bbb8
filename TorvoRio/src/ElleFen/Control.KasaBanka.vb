Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Partial Friend NotInheritable Class ControlResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.BugünküHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip2 = value
        End Sub

    End Class

End Namespace
