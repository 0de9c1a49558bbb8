Namespace ElleFen

    Friend NotInheritable Class RegistryDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_ToptanSatisFaturasi = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirHaftadakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_TURU
        End Function

    End Class

End Namespace
