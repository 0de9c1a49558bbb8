Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FunctionAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_2
        End Function

    End Class

    Friend NotInheritable Class FunctionCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

    Friend NotInheritable Class FunctionConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DateTimePicker)
            form.DT_TARIH1 = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_SatistanIadeFaturalari
        End Function

    End Class

    Friend NotInheritable Class FunctionInfoProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Label
            Return form.LBL_SATISTUTARI
        End Function

    End Class

    Friend NotInheritable Class FunctionManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_IslemTuru = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

    Friend NotInheritable Class FunctionQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class FunctionSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.LBL_TOPLAMBORC
        End Function

    End Class

    Friend NotInheritable Class FunctionStackProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_COMBO
            Return form.Combo_IslemTuru
        End Function

    End Class

    Friend NotInheritable Class FunctionTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label16 = value
        End Sub

    End Class

End Namespace
