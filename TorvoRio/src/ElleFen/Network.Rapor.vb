Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class NetworkAttributeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.CARI_KARTLAR_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class NetworkConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_4
        End Function

    End Class

    Friend NotInheritable Class NetworkDictionary

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon4_Ay_6
        End Function

    End Class

    Friend NotInheritable Class NetworkEventArgsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_Adı
        End Function

    End Class

    Friend NotInheritable Class NetworkHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.KASA_KARTLAR_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class NetworkListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Kasa = value
        End Sub

    End Class

    Friend NotInheritable Class NetworkListProjectScope

        Friend Shared Function SplitMenu(ByVal sorgu As Class_Query, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal STOK_ID As String, ByVal STOK_BARKODU As String, ByVal STOK_GRUP As String, ByVal STOK_ARA_GRUP As String, ByVal STOK_ALT_GRUP As String, ByVal FILTRE As String, ByVal ISLEM_TURU As String, ByVal CARI_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet
            Return sorgu.RAPOR_STOK_HAREKETLER_LISTESI_QUERY(ILK_TARIH, SON_TARIH, STOK_ID, STOK_BARKODU, STOK_GRUP, STOK_ARA_GRUP, STOK_ALT_GRUP, FILTRE, ISLEM_TURU, CARI_ID, ACIKLAMA, ISLEM_NO)
        End Function

    End Class

    Friend NotInheritable Class NetworkProviderConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label10
        End Function

    End Class

    Friend NotInheritable Class NetworkResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_8
        End Function

    End Class

    Friend NotInheritable Class NetworkService

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_12
        End Function

    End Class

    Friend NotInheritable Class NetworkTypeProjectScope

        ' The picture this getter gave lies in a resource table that the first commit lacks.
        Friend Shared Function SplitMenu() As Image
            Return Nothing
        End Function

    End Class

End Namespace
