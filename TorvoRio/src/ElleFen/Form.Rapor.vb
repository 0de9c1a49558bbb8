Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormAttribute

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_4
        End Function

    End Class

    Friend NotInheritable Class FormConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Button)
            form.Button_KaydiAc = value
        End Sub

    End Class

    Friend NotInheritable Class FormDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Panel
            Return form.Panel4
        End Function

    End Class

    Friend NotInheritable Class FormFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label1
        End Function

    End Class

    Friend NotInheritable Class FormListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As DC_TEXT)
            form.Text_Aciklama = value
        End Sub

    End Class

    Friend NotInheritable Class FormManagerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DC_TEXT
            Return form.Text_Numarasi
        End Function

    End Class

    Friend NotInheritable Class FormProviderProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEKSENET_ISLEM_RAPOR) As DateTimePicker
            Return form.DT_TARIH2
        End Function

    End Class

    Friend NotInheritable Class FormTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As DC_TEXT
            Return form.Text_IslemNo
        End Function

    End Class

    Friend NotInheritable Class FormTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER, ByVal value As Label)
            form.Label19 = value
        End Sub

    End Class

End Namespace
