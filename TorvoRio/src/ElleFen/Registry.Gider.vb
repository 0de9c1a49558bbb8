Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class RegistryEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_Banka = value
        End Sub

    End Class

    Partial Friend NotInheritable Class RegistrySiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

End Namespace
