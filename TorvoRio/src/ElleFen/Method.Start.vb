Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodManager

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.FATURA_LISTESI_DIZAYN_OKU()
        End Function

    End Class

End Namespace
