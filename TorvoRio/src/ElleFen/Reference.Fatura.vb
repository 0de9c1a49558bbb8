Namespace ElleFen

    Friend NotInheritable Class ReferenceDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yenile = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonAltıAydakiFaturalarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ReferenceTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

End Namespace
