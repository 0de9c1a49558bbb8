Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class BookmarkConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class BookmarkResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Label)
            form.LBL_HAREKET_TUTARI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class BookmarkScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

End Namespace
