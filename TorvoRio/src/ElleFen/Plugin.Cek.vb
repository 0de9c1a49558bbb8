Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_DURUM
        End Function

    End Class

    Friend NotInheritable Class PluginInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip1
        End Function

    End Class

    Friend NotInheritable Class PluginLayoutToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

    Friend NotInheritable Class PluginProvider

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Fatura, ByVal id As Long, ByVal column As String, ByVal faturaId As Long, ByVal faturaIslemNo As String, ByVal tarih As String, ByVal islemTuru As String, ByVal hareketId As Long, ByVal hareketAdi As String, ByVal tutar As String, ByVal stokHareketIsle As Boolean, ByVal cariHareketIsle As Boolean)
            sql.FATURA_ISLEM_HAREKET_GUNCELLE(id, column, faturaId, faturaIslemNo, tarih, islemTuru, hareketId, hareketAdi, tutar, stokHareketIsle, cariHareketIsle)
        End Sub

    End Class

    Friend NotInheritable Class PluginSerializer

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_CekSenet, ByVal id As Long, ByVal column As String, ByVal durum As Class_SQL_CekSenet.CEK_SENET_DURUMU)
            sql.CEK_SENET_DURUM_GUNCELLE(id, column, durum)
        End Sub

    End Class

    Friend NotInheritable Class PluginTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_BankadanIslemYap
        End Function

    End Class

End Namespace
