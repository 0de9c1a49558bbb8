Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EditorDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal yetki As Class_KullaniciYetki) As Boolean
            Return yetki.CEK_SENET_EKRANI
        End Function

    End Class

    Friend NotInheritable Class EditorListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal bildirim As Class_Bildirim)
            bildirim.YENI_BILDIRIM_VARMI()
        End Sub

    End Class

    Friend NotInheritable Class EditorSerializer

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.KASA_HAREKETLER_LISTESI_DIZAYN_OKU()
        End Function

    End Class

End Namespace
