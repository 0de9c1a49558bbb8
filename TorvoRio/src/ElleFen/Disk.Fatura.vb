Namespace ElleFen

    Friend NotInheritable Class DiskAttribute

        Friend Shared Sub SplitMenu(ByVal fatura As TorvoRio.Cls_Fatura, ByVal faturaId As Long)
            fatura.FATURA_GORUNTULE(faturaId)
        End Sub

    End Class

    Friend NotInheritable Class DiskLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Panel)
            form.Panel1 = value
        End Sub

    End Class

    Friend NotInheritable Class DiskList

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.Combo_Tevkifat
        End Function

    End Class

    Friend NotInheritable Class DiskOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Kasa_Tahsilat_Odeme
        End Function

    End Class

    Friend NotInheritable Class DiskQueue

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ISLEM_EKLE, ByVal value As Object)
            form.Panel3.Visible = CBool(value)
        End Sub

    End Class

    Friend NotInheritable Class DiskTokenToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekFaturaTutarıToolStripMenuItem = value
        End Sub

    End Class

End Namespace
