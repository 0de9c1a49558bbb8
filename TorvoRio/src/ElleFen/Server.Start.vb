Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal ozellik As Class_Ozellik) As Object
            Return ozellik.GRID_OZELLIK_AYAR_OKU()
        End Function

    End Class

    Friend NotInheritable Class ServerResolver
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_FATURA_HAREKETLER_LISTESI")
        End Function

    End Class

    Friend NotInheritable Class ServerScopePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Raporlar
        End Function

    End Class

    Friend NotInheritable Class ServerSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.KASA_EKRANI
        End Function

    End Class

End Namespace
