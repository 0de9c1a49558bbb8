Namespace ElleFen

    Friend NotInheritable Class ActivatorContext

        Friend Shared Function SplitMenu(ByVal comboBox As ComboBox) As Integer
            Return comboBox.SelectedIndex
        End Function

    End Class

    Friend NotInheritable Class ActivatorDesigner

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As Integer)
            column.Width = value
        End Sub

    End Class

    Friend NotInheritable Class ActivatorResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal form As System.Windows.Forms.Form)
            design.FORM_KAPANIRKEN_AYARLAR(form)
        End Sub

    End Class

    Friend NotInheritable Class ActivatorSetConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.ColumnHeadersDefaultCellStyle = style
        End Sub

    End Class

End Namespace
