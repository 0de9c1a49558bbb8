Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivatorEventArgs

        Friend Shared Function SplitMenu() As String
            Return Application.ProductName
        End Function

    End Class

    Friend NotInheritable Class ActivatorLoader

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_HAREKET_EKLE) As Control
            Return form.Label_Tutar
        End Function

    End Class

    Friend NotInheritable Class ActivatorQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_SERVIS
        End Function

    End Class

    Friend NotInheritable Class ActivatorToken

        ' No layout reader for this list is in the first commit, so the list keeps its default layout.
        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return New DataSet()
        End Function

    End Class

End Namespace
