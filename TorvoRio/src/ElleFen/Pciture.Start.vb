Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PcitureSet

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("CEK_SENET_LISTESI")
        End Function

    End Class

End Namespace
