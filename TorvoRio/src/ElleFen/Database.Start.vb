Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class Database

        Friend Shared Sub ClearContext(ByVal form As Form, ByVal value As FormWindowState)
            form.WindowState = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseCollection
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_STOK_ENVANTER_LISTESI")
        End Function

    End Class

    Partial Friend NotInheritable Class DatabaseFactory

        Friend Shared Sub ClearContext(ByVal ayarlar As Class_Ayarlar)
            ayarlar.AYARLAR_OKU()
        End Sub

    End Class

    Partial Friend NotInheritable Class DatabaseSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Cari
        End Function

    End Class

End Namespace
