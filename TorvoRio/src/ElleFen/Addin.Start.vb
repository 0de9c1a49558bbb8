Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinStackPartitionSettings

        Friend Shared Sub SplitMenu()
            Application.DoEvents()
        End Sub

    End Class

    Friend NotInheritable Class AddinTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal evtevik As Class_Evtevik) As Integer
            Return evtevik.Pass()
        End Function

    End Class

End Namespace
