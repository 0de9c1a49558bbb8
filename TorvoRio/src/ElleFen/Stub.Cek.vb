Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StubAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

    Friend NotInheritable Class StubCollectionProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class StubManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonİkiHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class StubScopeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class StubSetConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.RowHeadersVisible = value
        End Sub

    End Class

    Friend NotInheritable Class StubSettings

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

End Namespace
