Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BitmapContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_TEXT
            Return form.Text_Barkodu
        End Function

    End Class

    Friend NotInheritable Class BitmapConverterToolboxLayout

        Friend Shared Sub SplitMenu(ByVal dizayn As Class_DataGrid_Dizayn, ByVal grid As DataGridView, ByVal sifirla As Boolean)
            dizayn.STOK_KARTLAR_LISTESI_DIZAYN_OLUSTUR(grid, sifirla)
        End Sub

    End Class

    Friend NotInheritable Class BitmapEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FORM_GRID_DIZAYN) As DataGridView
            Return form.DGV_DATA
        End Function

    End Class

    Friend NotInheritable Class BitmapInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_2
        End Function

    End Class

    Friend NotInheritable Class BitmapInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_KASAADI = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label14 = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label17
        End Function

    End Class

    Friend NotInheritable Class BitmapSiteProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_COMBO
            Return form.Combo_IslemTuru
        End Function

    End Class

    Friend NotInheritable Class BitmapStreamConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Btn_Dizayn
        End Function

    End Class

End Namespace
