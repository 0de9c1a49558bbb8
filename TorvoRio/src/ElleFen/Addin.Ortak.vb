Namespace ElleFen

    Friend NotInheritable Class AddinConverterConditionTable

        Friend Shared Function SplitMenu() As DataGridViewCellStyle
            Return New DataGridViewCellStyle()
        End Function

    End Class

    Friend NotInheritable Class AddinConverterToolboxLayout

        Friend Shared Sub SplitMenu(ByVal timer As System.Windows.Forms.Timer, ByVal value As Integer)
            timer.Interval = value
        End Sub

    End Class

    Friend NotInheritable Class AddinOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal list As ArrayList, ByVal values As ICollection)
            list.AddRange(values)
        End Sub

    End Class

End Namespace
