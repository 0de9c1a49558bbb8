Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class CommandContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Friend NotInheritable Class CommandInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_HAREKETLER) As CheckBox
            Return form.Check_TarihEkle
        End Function

    End Class

    Friend NotInheritable Class CommandLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

    Friend NotInheritable Class CommandManagerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label21 = value
        End Sub

    End Class

    Friend NotInheritable Class CommandServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As DC_TEXT)
            form.Text_IslemNo = value
        End Sub

    End Class

    Friend NotInheritable Class CommandTokenProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KASA_HAREKETLER) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class CommandTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Button)
            form.Button_BankaSec = value
        End Sub

    End Class

End Namespace
