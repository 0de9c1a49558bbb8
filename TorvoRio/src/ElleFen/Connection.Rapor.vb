Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As DC_COMBO
            Return form.Combo_Banka
        End Function

    End Class

    Friend NotInheritable Class ConnectionProvider

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon10_Ay_10
        End Function

    End Class

    Friend NotInheritable Class ConnectionStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Button
            Return form.Button_Yazdir
        End Function

    End Class

    Friend NotInheritable Class ConnectionStream

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon1_Ay_5
        End Function

    End Class

End Namespace
