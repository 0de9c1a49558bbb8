Namespace ElleFen

    Friend NotInheritable Class ConfigDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal builder As System.Text.StringBuilder) As Integer
            Return builder.Capacity
        End Function

    End Class

    Friend NotInheritable Class ConfigListConditionTable

        Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Integer)
            appearance.BorderSize = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Color)
            style.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Color)
            style.SelectionBackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigSerializer

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As Boolean)
            form.MaximizeBox = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigSet

        Friend Shared Function SplitMenu(ByVal value As Decimal) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class ConfigTable

        Friend Shared Sub SplitMenu(ByVal rows As DataGridViewRowCollection)
            rows.Clear()
        End Sub

    End Class

End Namespace
