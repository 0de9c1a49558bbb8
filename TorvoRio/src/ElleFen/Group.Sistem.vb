Namespace ElleFen

    Friend NotInheritable Class GroupLoader

        Friend Shared Sub SplitMenu(ByVal worker As System.ComponentModel.BackgroundWorker)
            worker.RunWorkerAsync()
        End Sub

    End Class

End Namespace
