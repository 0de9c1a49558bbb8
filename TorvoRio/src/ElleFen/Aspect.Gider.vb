Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class AspectCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Partial Friend NotInheritable Class AspectStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.TümHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
