Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class MenuItemSet

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_SonOdenenGiderTutari
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonUcAykiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class MenuServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridView)
            form.DGV_GIDER = value
        End Sub

    End Class

End Namespace
