' Casts to My.MySettings with CType, which throws InvalidCastException on a mismatch, while
' Nothing stays Nothing.
Namespace ElleFen
Friend NotInheritable Class EditorEventArgsPartitionSettings

    Friend Shared Function SplitMenu(ByVal PanelNet As Object) As My.MySettings
        Return CType(PanelNet, My.MySettings)
    End Function

End Class
End Namespace
