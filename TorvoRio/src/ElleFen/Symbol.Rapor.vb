Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_CARI_HAREKETLER) As Label
            Return form.Label19
        End Function

    End Class

    Friend NotInheritable Class SymbolDesigner

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_8
        End Function

    End Class

    Friend NotInheritable Class SymbolEditor

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_6
        End Function

    End Class

    Friend NotInheritable Class SymbolResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As RAPOR_BANKA_HAREKETLER) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class SymbolServiceProjectScope

        Friend Shared Function SplitMenu(ByVal rights As Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_KAYIT_SILME
        End Function

    End Class

    Friend NotInheritable Class SymbolTree

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon5_Ay_3
        End Function

    End Class

    Friend NotInheritable Class SymbolType

        Friend Shared Function SplitMenu(ByVal form As RAPORLAR_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class SymbolTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As RAPOR_STOK_ENVANTER) As Button
            Return form.Button_Ara
        End Function

    End Class

End Namespace
