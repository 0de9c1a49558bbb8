Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileInvoker
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.LISTE_DIZAYNI_OKU("RAPOR_KASA_HAREKETLER_LISTESI")
        End Function

    End Class

    Friend NotInheritable Class XmlFileQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As ProgressBar
            Return form.ProgressBar1
        End Function

    End Class

    Friend NotInheritable Class XmlFileResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal evtevik As Class_Evtevik) As String
            Return evtevik.ISLEM_KODU_URET_RANDOM()
        End Function

    End Class

End Namespace
