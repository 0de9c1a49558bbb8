Namespace ElleFen

    Friend NotInheritable Class StubCollectionToolboxLayout

        Friend Shared Sub ClearContext(ByVal form As TorvoRio.Fatura_Ekle, ByVal stokId As Long)
            form.STOK_KARTINI_EKLE(stokId)
        End Sub

    End Class

    Friend NotInheritable Class StubDictionary

        Friend Shared Sub SplitMenu(ByVal e As KeyPressEventArgs, ByVal value As Boolean)
            e.Handled = value
        End Sub

    End Class

    Friend NotInheritable Class StubDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip2
        End Function

    End Class

    Friend NotInheritable Class StubManager

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Stok, ByVal id As Long, ByVal column As String, ByVal miktar As String, ByVal arti As Boolean)
            sql.STOK_KARTI_GIREN_MIKTAR_GUNCELLE(id, column, miktar, arti)
        End Sub

    End Class

    Friend NotInheritable Class StubServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_PerakendeSatisFaturasi = value
        End Sub

    End Class

End Namespace
