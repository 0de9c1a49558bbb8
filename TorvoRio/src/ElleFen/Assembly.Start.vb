Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyStackPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bar As ProgressBar, ByVal value As Integer)
            bar.Step = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyTablePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Kasa
        End Function

    End Class

End Namespace
