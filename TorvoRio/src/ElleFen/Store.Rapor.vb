Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Store

        Friend Shared Function SplitMenu(ByVal form As FORM_REPORT) As Button
            Return form.BTN_INDIR
        End Function

    End Class

    Partial Friend NotInheritable Class StoreContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label19
        End Function

    End Class

    Partial Friend NotInheritable Class StoreConverter

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal id As Long, ByVal column As String)
            banka.BANKA_KARTI_SIL(id, column)
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label12
        End Function

    End Class

    Partial Friend NotInheritable Class StoreEventArgs

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_4
        End Function

    End Class

    Partial Friend NotInheritable Class StoreFactoryProjectScope

        Friend Shared Function SplitMenu(ByVal sorgu As Class_Query, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal NUMARA As String, ByVal ISLEM_TURU As String, ByVal DURUMU As String, ByVal CARI_ID As String, ByVal KASA_ID As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet
            Return sorgu.RAPOR_CEK_SENET_ISLEM_LISTESI_QUERY(ILK_TARIH, SON_TARIH, NUMARA, ISLEM_TURU, DURUMU, CARI_ID, KASA_ID, BANKA_ID, ACIKLAMA, ISLEM_NO)
        End Function

    End Class

    Partial Friend NotInheritable Class StoreScopeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_TEXT
            Return form.Text_StokAdi
        End Function

    End Class

    Partial Friend NotInheritable Class StoreServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.RAPOR_CARI_BAKIYELER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class StoreTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.Button_Yukari = value
        End Sub

    End Class

End Namespace
