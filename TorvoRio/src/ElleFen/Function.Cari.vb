Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FunctionDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonÜçAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator12
        End Function

    End Class

    Friend NotInheritable Class FunctionTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

End Namespace
