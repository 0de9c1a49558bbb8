Namespace ElleFen

    Friend NotInheritable Class MemoryCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripMenuItem, ByVal value As Boolean)
            item.Checked = value
        End Sub

    End Class

    Friend NotInheritable Class MemoryHelper

        Friend Shared Function SplitMenu() As Cursor
            Return Cursors.Hand
        End Function

    End Class

    Friend NotInheritable Class MemoryScope

        Friend Shared Function SplitMenu(ByVal exception As Exception) As String
            Return exception.Message
        End Function

    End Class

    Friend NotInheritable Class MemoryToken

        Friend Shared Function SplitMenu(ByVal grid As DataGridView, ByVal columnIndex As Integer, ByVal rowIndex As Integer) As DataGridViewCell
            Return grid(columnIndex, rowIndex)
        End Function

    End Class

    Friend NotInheritable Class MemoryTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal enumWindows As ActivityService.TextFileSerializer, ByVal callback As ActivityService.MemoryFactory, ByVal lParam As IntPtr) As Integer
            Return enumWindows.Invoke(callback, lParam)
        End Function

    End Class

End Namespace
