Namespace ElleFen

    Friend NotInheritable Class LineAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_MalAlimIadeFaturasi = value
        End Sub

    End Class

    Friend NotInheritable Class LineContext

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As DataGridView
            Return form.DGV_ISLEMLER
        End Function

    End Class

    Friend NotInheritable Class LineConverter

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal faturaId As Long, ByVal islemNo As String, ByVal tarih As String, ByVal islemTuru As String, ByVal hareketId As Long, ByVal hareketAdi As String, ByVal tutar As String, ByVal stokIsle As Boolean, ByVal cariIsle As Boolean, ByVal aciklama As String, ByVal sonIslemId As Long)
            sql.FATURA_ISLEM_HAREKET_EKLE(faturaId, islemNo, tarih, islemTuru, hareketId, hareketAdi, tutar, stokIsle, cariIsle, aciklama, sonIslemId)
        End Sub

    End Class

    Friend NotInheritable Class LineDictionary

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As Button
            Return form.Button_KodUret
        End Function

    End Class

    Friend NotInheritable Class LineFactory

        Friend Shared Function SplitMenu(ByVal cell As DataGridViewComboBoxCell) As DataGridViewComboBoxCell.ObjectCollection
            Return cell.Items
        End Function

    End Class

    Friend NotInheritable Class LineQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class LineStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator11
        End Function

    End Class

    Friend NotInheritable Class LineToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.IRSALIYE_ANA) As Button
            Return form.Button_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class LineTree

        Friend Shared Function SplitMenu(ByVal cells As DataGridViewCellCollection, ByVal column As String) As DataGridViewCell
            Return cells(column)
        End Function

    End Class

End Namespace
