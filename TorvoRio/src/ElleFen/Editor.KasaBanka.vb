Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator5
        End Function

    End Class

    Friend NotInheritable Class EditorListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

End Namespace
