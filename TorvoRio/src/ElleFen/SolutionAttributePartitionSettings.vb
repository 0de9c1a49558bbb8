' Returns the RuntimeTypeHandle of TorvoRio.FORM_GRID_DIZAYN, fixed at compile time through
' GetType.
Namespace ElleFen
Friend NotInheritable Class SolutionAttributePartitionSettings
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.FORM_GRID_DIZAYN).TypeHandle
    End Function
End Class
End Namespace
