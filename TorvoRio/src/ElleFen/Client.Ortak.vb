Namespace ElleFen

    Friend NotInheritable Class ClientContextConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal form As System.Windows.Forms.Form, ByVal grid As DataGridView)
            design.FORM_ACILIRKEN(form, grid)
        End Sub

    End Class

    Friend NotInheritable Class ClientEventArgs

        Friend Shared Sub SplitMenu(ByVal comboBox As ComboBox, ByVal value As String)
            comboBox.Text = value
        End Sub

    End Class

    Friend NotInheritable Class ClientLayout

        Friend Shared Function SplitMenu(ByVal control As Control) As String
            Return control.Text
        End Function

    End Class

    Friend NotInheritable Class ClientQueue

        Friend Shared Sub SplitMenu()
            Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError()
        End Sub

    End Class

    Friend NotInheritable Class ClientScope

        Friend Shared Function SplitMenu(ByVal row As DataRow, ByVal columnIndex As Integer) As Object
            Return row(columnIndex)
        End Function

    End Class

    Friend NotInheritable Class ClientSerializer

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Color)
            control.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ClientType

        Friend Shared Function SplitMenu(ByVal rows As DataRowCollection) As Integer
            Return rows.Count
        End Function

    End Class

End Namespace
