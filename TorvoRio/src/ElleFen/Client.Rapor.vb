Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ClientDictionary

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_10
        End Function

    End Class

    Friend NotInheritable Class ClientFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label13 = value
        End Sub

    End Class

    Friend NotInheritable Class ClientInfo

        Friend Shared Function SplitMenu() As FastReport.DataHeaderBand
            Return New FastReport.DataHeaderBand()
        End Function

    End Class

    Friend NotInheritable Class ClientListProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As DC_COMBO
            Return form.Combo_AltBirim
        End Function

    End Class

    Friend NotInheritable Class ClientLoader

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_9
        End Function

    End Class

    Friend NotInheritable Class ClientProviderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER, ByVal value As DC_COMBO)
            form.Combo_AltGrup = value
        End Sub

    End Class

    Friend NotInheritable Class ClientServiceProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class ClientSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_COMBO
            Return form.Combo_IslemTuru
        End Function

    End Class

End Namespace
