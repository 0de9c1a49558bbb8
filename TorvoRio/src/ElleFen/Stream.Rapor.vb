Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamQueue

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon3_Ay_4
        End Function

    End Class

    Friend NotInheritable Class StreamResolver

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_2
        End Function

    End Class

    Friend NotInheritable Class StreamServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label6 = value
        End Sub

    End Class

    Friend NotInheritable Class StreamSettings

        Friend Shared Function SplitMenu(ByVal form As RAPORLAR_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class StreamStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER, ByVal value As Label)
            form.Label5 = value
        End Sub

    End Class

    Friend NotInheritable Class StreamToken

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_4
        End Function

    End Class

    Friend NotInheritable Class StreamTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_COMBO
            Return form.Combo_Kasa
        End Function

    End Class

End Namespace
