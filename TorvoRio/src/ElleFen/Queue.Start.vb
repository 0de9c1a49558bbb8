Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class QueueManager

        ' No layout reader for this list is in the first commit, so the list keeps its default layout.
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return New DataSet()
        End Function

    End Class

    Partial Friend NotInheritable Class QueueManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_YILSONU
        End Function

    End Class

    Partial Friend NotInheritable Class QueueQueuePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class QueueSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As Label)
            form.Label3 = value
        End Sub

    End Class

End Namespace
