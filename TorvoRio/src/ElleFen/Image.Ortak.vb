Namespace ElleFen

    Friend NotInheritable Class ImageFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal container As System.ComponentModel.IContainer) As ContextMenuStrip
            Return New ContextMenuStrip(container)
        End Function

    End Class

    Friend NotInheritable Class ImageOptions

        Friend Shared Sub ClearContext(ByVal textBox As TextBoxBase)
            textBox.Clear()
        End Sub

    End Class

    Friend NotInheritable Class ImageQueue

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Cursor)
            control.Cursor = value
        End Sub

    End Class

    Friend NotInheritable Class ImageService

        Friend Shared Function SplitMenu(ByVal control As Control) As Control.ControlCollection
            Return control.Controls
        End Function

        Friend Shared Function ClearContext(ByVal form As System.Windows.Forms.Form) As Control.ControlCollection
            Return form.Controls
        End Function

    End Class

    Friend NotInheritable Class ImageSettings

        Friend Shared Function SplitMenu(ByVal rows As DataGridViewRowCollection) As Integer
            Return rows.Count
        End Function

    End Class

    Friend NotInheritable Class ImageTable

        Friend Shared Sub SplitMenu(ByVal items As ComboBox.ObjectCollection, ByVal values As Object())
            items.AddRange(values)
        End Sub

    End Class

End Namespace
