Namespace ElleFen

    Friend NotInheritable Class ActivityAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal htmlColor As String) As Color
            Return ColorTranslator.FromHtml(htmlColor)
        End Function

    End Class

    Friend NotInheritable Class ActivityDesigner

        Friend Shared Sub SplitMenu(ByVal radioButton As RadioButton, ByVal value As Boolean)
            radioButton.Checked = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal grid As DataGridView)
            design.GRID_AYARLA(grid)
        End Sub

    End Class

    Friend NotInheritable Class ActivityLoaderConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.Highlight
        End Function

    End Class

    Friend NotInheritable Class ActivityManagerConditionTable

        Friend Shared Function SplitMenu(ByVal value As Date, ByVal months As Integer) As Date
            Return value.AddMonths(months)
        End Function

    End Class

    Friend NotInheritable Class ActivitySerializer

        Friend Shared Function SplitMenu(ByVal control As Control) As Boolean
            Return control.Focus()
        End Function

    End Class

    Friend NotInheritable Class ActivitySet

        Friend Shared Sub ClearContext(ByVal form As System.Windows.Forms.Form, ByVal button As IButtonControl)
            form.AcceptButton = button
        End Sub

    End Class

    Friend NotInheritable Class ActivityTable

        Friend Shared Function SplitMenu(ByVal form As System.Windows.Forms.Form) As DialogResult
            Return form.ShowDialog()
        End Function

    End Class

End Namespace
