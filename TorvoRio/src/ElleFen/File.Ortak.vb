Namespace ElleFen

    Friend NotInheritable Class FileConverter

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Size)
            control.Size = value
        End Sub

    End Class

    Friend NotInheritable Class FileDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal listener As ActionProvider.IconScope, ByVal invalidate As Boolean)
            listener.Invoke(invalidate)
        End Sub

    End Class

    Friend NotInheritable Class FileDictionary

        Friend Shared Function SplitMenu() As DataGridView
            Return New DataGridView()
        End Function

    End Class

    Friend NotInheritable Class FileInvoker

        Friend Shared Sub SplitMenu(ByVal controls As Control.ControlCollection, ByVal control As Control)
            controls.Add(control)
        End Sub

    End Class

    Friend NotInheritable Class FileListConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripItem, ByVal value As Size)
            item.Size = value
        End Sub

    End Class

    Friend NotInheritable Class FileManager

        Friend Shared Function SplitMenu(ByVal value As Date) As Date
            Return value.Date
        End Function

    End Class

    Friend NotInheritable Class FileStack

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As Integer)
            toolTip.InitialDelay = value
        End Sub

    End Class

    Friend NotInheritable Class FileStream

        Friend Shared Function SplitMenu(ByVal table As DataTable) As DataRowCollection
            Return table.Rows
        End Function

    End Class

    Friend NotInheritable Class FileTableConditionTable

        Friend Shared Sub SplitMenu(ByVal component As System.ComponentModel.ISupportInitialize)
            component.EndInit()
        End Sub

    End Class

End Namespace
