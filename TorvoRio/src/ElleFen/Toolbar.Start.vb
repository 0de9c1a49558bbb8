Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolbarResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As Timer
            Return form.Timer1
        End Function

    End Class

End Namespace
