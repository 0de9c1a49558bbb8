Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ImageCollection

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_11
        End Function

    End Class

    Friend NotInheritable Class ImageContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class ImageConverterProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH1
        End Function

    End Class

    Friend NotInheritable Class ImageEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label16 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageManager

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon2_Ay_6
        End Function

    End Class

    Friend NotInheritable Class ImageQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageScopeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As Label
            Return form.LBL_SATIS_ISKONTO
        End Function

    End Class

    Friend NotInheritable Class ImageStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As DataGridView
            Return form.DGV_AY_2
        End Function

    End Class

    Friend NotInheritable Class ImageTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Kasa = value
        End Sub

    End Class

    Friend NotInheritable Class ImageTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label12 = value
        End Sub

    End Class

    Friend NotInheritable Class ImageTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As Label
            Return form.LBL_TOPLAMGIRISTUTARI
        End Function

    End Class

End Namespace
