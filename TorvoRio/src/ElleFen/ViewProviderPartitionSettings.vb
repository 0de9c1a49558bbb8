Namespace ElleFen
Friend NotInheritable Class ViewProviderPartitionSettings
    Friend Shared Function SplitMenu(e As Integer) As ImageList()
        ' Returns e empty ImageList entries. An e of 0 gives an empty array, and a negative e
        ' throws.
        Return New ImageList(e - 1) {}
    End Function
End Class
End Namespace
