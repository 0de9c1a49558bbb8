Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PackageAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridView
            Return form.DGV_GIDER
        End Function

    End Class

    Partial Friend NotInheritable Class PackageSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDER_GOSTER, ByVal value As Integer)
            form.DialogResult = CType(value, DialogResult)
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.ÖdemeYapToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PackageTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

End Namespace
