Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ProjectCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirAykiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_KASA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectHelper

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectLayout

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_ADI
        End Function

    End Class

End Namespace
