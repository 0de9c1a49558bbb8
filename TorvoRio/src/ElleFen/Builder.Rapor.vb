Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_ALACAKLICARISAYISI
        End Function

    End Class

    Friend NotInheritable Class BuilderConditionTable

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_KAYIT_SILME
        End Function

    End Class

    Friend NotInheritable Class BuilderManagerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_TEXT
            Return form.Text_Barkodu
        End Function

    End Class

    Friend NotInheritable Class BuilderProvider

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_8
        End Function

    End Class

    Friend NotInheritable Class BuilderSiteProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_ENVANTER, ByVal value As DC_COMBO)
            form.Combo_Durum = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.Button_MiktarArttir
        End Function

    End Class

    Friend NotInheritable Class BuilderTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Filtre = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Panel
            Return form.Panel2
        End Function

    End Class

    Friend NotInheritable Class BuilderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN, ByVal value As Button)
            form.Button_Asagi = value
        End Sub

    End Class

End Namespace
