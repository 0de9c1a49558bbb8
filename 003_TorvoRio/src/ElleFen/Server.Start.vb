Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal ozellik As Class_Ozellik) As Object
            Return ozellik.GRID_OZELLIK_AYAR_OKU()
        End Function

    End Class

    Friend NotInheritable Class ServerResolver

        ' No layout reader for this list is in the first commit, so the list keeps its default layout.
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return New DataSet()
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
