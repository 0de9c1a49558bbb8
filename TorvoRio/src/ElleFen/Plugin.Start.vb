Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginEventArgs
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_CARI_HAREKETLER_LISTESI")
        End Function

    End Class

End Namespace
