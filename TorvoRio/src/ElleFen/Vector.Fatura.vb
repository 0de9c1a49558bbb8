Namespace ElleFen

    Friend NotInheritable Class VectorDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal cell As DataGridViewCell) As Boolean
            Return cell.ReadOnly
        End Function

    End Class

    Friend NotInheritable Class VectorInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.Button_Iptal_Sil = value
        End Sub

    End Class

    Friend NotInheritable Class VectorProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonÜçAydakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class VectorServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

    Friend NotInheritable Class VectorSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Banka_Tahsilat_Odeme = value
        End Sub

    End Class

End Namespace
