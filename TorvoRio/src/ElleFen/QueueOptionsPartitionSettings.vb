' Returns e.Length as a UIntPtr, so three strings give 3; a Nothing array throws.
Namespace ElleFen
Friend NotInheritable Class QueueOptionsPartitionSettings
    Friend Shared Function SplitMenu(e As String()) As System.UIntPtr
        Return New UIntPtr(CUInt(e.Length))
    End Function
End Class
End Namespace
