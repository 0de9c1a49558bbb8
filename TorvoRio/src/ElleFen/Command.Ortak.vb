Namespace ElleFen

    Friend NotInheritable Class CommandConverter

        Friend Shared Sub ClearContext(ByVal comboBox As ComboBox, ByVal value As FlatStyle)
            comboBox.FlatStyle = value
        End Sub

    End Class

    Friend NotInheritable Class CommandEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal control As ScrollableControl, ByVal value As Boolean)
            control.AutoScroll = value
        End Sub

    End Class

    Friend NotInheritable Class CommandFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.AlternatingRowsDefaultCellStyle = style
        End Sub

    End Class

    Friend NotInheritable Class CommandInfo

        Friend Shared Function SplitMenu(ByVal value As Double) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class CommandInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal color As Color) As Byte
            Return color.R
        End Function

    End Class

    Friend NotInheritable Class CommandList

        Friend Shared Sub SplitMenu(ByVal cell As DataGridViewCell, ByVal value As Object)
            cell.Value = value
        End Sub

    End Class

    Friend NotInheritable Class CommandOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As DataGridViewTriState)
            style.WrapMode = value
        End Sub

    End Class

    Friend NotInheritable Class CommandSite

        Friend Shared Function SplitMenu(ByVal value As String) As Integer
            Return Len(value)
        End Function

    End Class

End Namespace
