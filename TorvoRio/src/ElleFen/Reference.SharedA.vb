Namespace ElleFen

    Friend NotInheritable Class ReferenceTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal isDebuggerPresent As ActivityService.EmulatorOptions) As Integer
            Return isDebuggerPresent.Invoke()
        End Function

    End Class

End Namespace
