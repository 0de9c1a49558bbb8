Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DialogCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.Column1 = value
        End Sub

    End Class

    Friend NotInheritable Class DialogContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label17 = value
        End Sub

    End Class

    Friend NotInheritable Class DialogConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_BankaCikislari
        End Function

    End Class

    Friend NotInheritable Class DialogEditorProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As Label
            Return form.LBL_GIRISSAYISI
        End Function

    End Class

    Friend NotInheritable Class DialogHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.GIDER_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class DialogInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_IslemTuru = value
        End Sub

    End Class

    Friend NotInheritable Class DialogResolverProjectScope

        Friend Shared Function SplitMenu(ByVal sorgu As Class_Query, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal CARI_ID As String, ByVal ISLEM_TURU As String, ByVal FILTRE As String, ByVal KASA_ID As String, ByVal CARI_GRUP As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet
            Return sorgu.CARI_HAREKETLER_LISTESI_DETAYLI_QUERY(CARI_ID:=CARI_ID, ILK_TARIH:=ILK_TARIH, SON_TARIH:=SON_TARIH, CARI_HAREKET_ISLEM_NO:=ISLEM_NO, ISLEM_TURU:=ISLEM_TURU, CARI_GRUP:=CARI_GRUP, FILTRE:=FILTRE, KASA_ID:=KASA_ID, BANKA_ID:=BANKA_ID, ACIKLAMA:=ACIKLAMA)
        End Function

    End Class

    Friend NotInheritable Class DialogService

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_9
        End Function

    End Class

    Friend NotInheritable Class DialogSet

        Friend Shared Function SplitMenu(ByVal cell As DataGridViewCell) As DataGridViewCellStyle
            Return cell.Style
        End Function

    End Class

    Friend NotInheritable Class DialogSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_Filtre
        End Function

    End Class

    Friend NotInheritable Class DialogSite

        Friend Shared Function SplitMenu(ByVal form As FORM_REPORT) As FastReport.Preview.PreviewControl
            Return form.PreviewControl1
        End Function

    End Class

    Friend NotInheritable Class DialogSiteProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_KALANMIKTAR
        End Function

    End Class

    Friend NotInheritable Class DialogTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Friend NotInheritable Class DialogType

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon9_Ay_3
        End Function

    End Class

End Namespace
