Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.BTN_RAPOR
        End Function

    End Class

    Friend NotInheritable Class FormStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator20
        End Function

    End Class

    Friend NotInheritable Class FormValues

        Friend Shared Function TarihDegeri(ByVal form As CARI_HAREKET_EKLE) As DateTimePicker
            Return form.DT_TARIH
        End Function

        Friend Shared Function SaatDegeri(ByVal form As CARI_HAREKET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

        Friend Shared Function HareketKaydi(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Cari1
        End Function

        Friend Shared Function KasaKaydi(ByVal form As CARI_HAREKET_EKLE) As DC_COMBO
            Return form.Combo_Kasa
        End Function

        Friend Shared Function TutarDegeri(ByVal form As CARI_HAREKET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

        Friend Shared Function AciklamaDegeri(ByVal form As CARI_HAREKET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

End Namespace
