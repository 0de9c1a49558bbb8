Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DockingPaneAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DockingPaneStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

End Namespace
