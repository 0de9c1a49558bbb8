Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class AssemblyDesignerConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_BAKIYELER) As Label
            Return form.LBL_TOPLAMBORC
        End Function

    End Class

    Friend NotInheritable Class AssemblyEditor

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon8_Ay_3
        End Function

    End Class

    Friend NotInheritable Class AssemblyType

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon7_Ay_10
        End Function

    End Class

End Namespace
