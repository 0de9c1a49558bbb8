Namespace ElleFen

    Friend NotInheritable Class Dialog

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Boolean)
            control.Visible = value
        End Sub

        Friend Shared Sub ClearContext(ByVal form As System.Windows.Forms.Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class DialogEditor

        Friend Shared Sub SplitMenu(ByVal picker As DateTimePicker, ByVal value As Date)
            picker.Value = value
        End Sub

    End Class

    Friend NotInheritable Class DialogResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal page As TabPage, ByVal value As Color)
            page.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class DialogStackConditionTable

        Friend Shared Function SplitMenu() As ToolStripSeparator
            Return New ToolStripSeparator()
        End Function

    End Class

End Namespace
