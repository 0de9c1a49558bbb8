Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ControlHelper

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.RAPOR_BANKA_HAREKETLER_LISTESI_DIZAYN_OKU()
        End Function

    End Class

    Partial Friend NotInheritable Class ControlStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi, ByVal value As Integer)
            bilgi.FATURADURUMBACKCOLOR = value
        End Sub

    End Class

End Namespace
