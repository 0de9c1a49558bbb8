Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class VectorManager

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_DUYURU_MESAJ
        End Function

    End Class

    Friend NotInheritable Class VectorQueue

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.STOK_HAREKETLER_LISTESI_DIZAYN_OKU()
        End Function

    End Class

    Friend NotInheritable Class VectorSettingsPartitionSettings

        Friend Shared Function SplitMenu(ByVal rectangle As Rectangle) As Point
            Return rectangle.Location
        End Function

    End Class

End Namespace
