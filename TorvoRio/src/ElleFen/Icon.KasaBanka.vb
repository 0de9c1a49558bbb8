Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class IconConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnDüşükÇıkanTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class IconEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.LBL_GIRIS
        End Function

    End Class

    Friend NotInheritable Class IconListConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class IconLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class IconResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_VirmanGiris
        End Function

    End Class

    Friend NotInheritable Class IconStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SonBirHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class IconTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator11 = value
        End Sub

    End Class

End Namespace
