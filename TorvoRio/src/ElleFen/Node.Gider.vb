Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class NodeConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component7 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class NodeProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEskiKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class NodeResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Banka_Tahsilat_Odeme
        End Function

    End Class

    Partial Friend NotInheritable Class NodeTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Partial Friend NotInheritable Class NodeToken

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class NodeTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.DirectoryEditor)
            form.DirectoryEditor1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class NodeTree

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_YILLIKSAAT
        End Function

    End Class

    Partial Friend NotInheritable Class NodeTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.BuGunkuHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
