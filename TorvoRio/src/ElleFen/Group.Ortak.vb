Namespace ElleFen

    Friend NotInheritable Class GroupSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal comboBox As ComboBox, ByVal value As AutoCompleteMode)
            comboBox.AutoCompleteMode = value
        End Sub

    End Class

    Friend NotInheritable Class GroupService

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As Boolean)
            form.ShowIcon = value
        End Sub

    End Class

    Friend NotInheritable Class GroupStack

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As Color)
            button.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class GroupStream

        Friend Shared Function SplitMenu(ByVal control As Control) As Integer
            Return control.Top
        End Function

    End Class

End Namespace
