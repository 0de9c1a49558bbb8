Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class AssemblyConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sil = value
        End Sub

    End Class

    Partial Friend NotInheritable Class AssemblyHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.ÖnceEskiKaydedilenlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class AssemblyTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
