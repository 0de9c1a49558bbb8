Namespace ElleFen

    Friend NotInheritable Class DirectoryContext

        Friend Shared Function SplitMenu(ByVal tables As DataTableCollection, ByVal index As Integer) As DataTable
            Return tables(index)
        End Function

    End Class

    Friend NotInheritable Class DirectoryResolver

        Friend Shared Function SplitMenu(ByVal value As Object, ByVal digits As Integer, ByVal leadingDigit As TriState, ByVal parensForNegative As TriState, ByVal groupDigits As TriState) As String
            Return FormatNumber(value, digits, leadingDigit, parensForNegative, groupDigits)
        End Function

    End Class

    Friend NotInheritable Class DirectoryScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripMenuItem, ByVal value As CheckState)
            item.CheckState = value
        End Sub

    End Class

    Friend NotInheritable Class DirectorySet

        Friend Shared Function SplitMenu(ByVal column As DataGridViewColumn) As DataGridViewCellStyle
            Return column.DefaultCellStyle
        End Function

    End Class

    Friend NotInheritable Class DirectorySetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal listener As ActionProvider.IconScope)
            listeners.Add(listener)
        End Sub

    End Class

    Friend NotInheritable Class DirectoryStack

        Friend Shared Function SplitMenu(ByVal helper As TorvoRio.Class1, ByVal value As String, ByVal kind As TorvoRio.Class1.FORMATLAMATIPI) As Object
            Return helper.FORMATLA(value, kind)
        End Function

    End Class

    Friend NotInheritable Class DirectoryTree

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As ImageLayout)
            control.BackgroundImageLayout = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryTypeConditionTable

        Friend Shared Function SplitMenu(ByVal item As ToolStripMenuItem) As ToolStripItemCollection
            Return item.DropDownItems
        End Function

    End Class

End Namespace
