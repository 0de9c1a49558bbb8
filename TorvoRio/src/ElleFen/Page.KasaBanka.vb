Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PageCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEM_TURU = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PageConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_FaturaEkle
        End Function

    End Class

    Partial Friend NotInheritable Class PageDictionary

        Friend Shared Function SplitMenu(ByVal form As KASA_HAREKET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Partial Friend NotInheritable Class PageManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Panel
            Return form.Panel2
        End Function

    End Class

    Partial Friend NotInheritable Class PageProvider

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Kasa, ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIREN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)
            sql.KASA_HAREKET_GIRIS_GUNCELLE(SORGU_ID, SORGUKOLON, TARIH, ISLEMNO, ISLEM_TURU, ACIKLAMA, GIREN, KASA_ID, KASA_KODU, KASA_ADI)
        End Sub

    End Class

    Friend NotInheritable Class PageScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_FaturaEkle = value
        End Sub

    End Class

    Friend NotInheritable Class PageSetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.SonÜçAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class PageTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class PageTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

End Namespace
