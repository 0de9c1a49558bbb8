Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PaneEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ACIKLAMA
        End Function

    End Class

    Friend NotInheritable Class PaneListConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LBL_CIKIS
        End Function

    End Class

    Friend NotInheritable Class PaneProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class PaneScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Panel
            Return form.Panel5
        End Function

    End Class

    Friend NotInheritable Class PaneSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

End Namespace
