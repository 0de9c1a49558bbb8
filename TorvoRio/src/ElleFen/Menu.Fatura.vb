Namespace ElleFen

    Friend NotInheritable Class MenuDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Label
            Return form.Label15
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItem

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Irsaliye, ByVal id As Long, ByVal column As String)
            sql.IRSALIYE_HAREKET_SIL(id, column)
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_VergiDairesi
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemContext

        Friend Shared Function SplitMenu(ByVal items As DataGridViewComboBoxCell.ObjectCollection, ByVal item As Object) As Integer
            Return items.Add(item)
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemEventArgsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemSiteToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Kasa_Tahsilat_Odeme = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_FaturaEkle = value
        End Sub

    End Class

End Namespace
