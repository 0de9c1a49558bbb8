Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileInvoker

        ' No layout reader for this list is in the first commit, so the list keeps its default layout.
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return New DataSet()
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
