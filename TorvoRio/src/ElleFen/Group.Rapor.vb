Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupConverter

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_9
        End Function

    End Class

    Friend NotInheritable Class GroupManagerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_IslemTuru = value
        End Sub

    End Class

    Friend NotInheritable Class GroupScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR, ByVal value As DC_COMBO)
            form.Combo_IslemTuru = value
        End Sub

    End Class

    Friend NotInheritable Class GroupServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class GroupSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_TEXT
            Return form.Text_Kodu
        End Function

    End Class

    Partial Friend NotInheritable Class GroupTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label9
        End Function

    End Class

    Friend NotInheritable Class GroupTree

        Friend Shared Function SplitMenu(ByVal fatura As Cls_Fatura, ByVal faturaId As Long) As Boolean
            Return fatura.FATURA_ISLEM_HAREKET_VARMI(faturaId)
        End Function

    End Class

    Friend NotInheritable Class GroupTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_Banka = value
        End Sub

    End Class

End Namespace
