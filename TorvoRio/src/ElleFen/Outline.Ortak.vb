Namespace ElleFen

    Partial Friend NotInheritable Class OutlineOptions

        Friend Shared Function SplitMenu(ByVal grid As DataGridView) As DataGridViewColumnCollection
            Return grid.Columns
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
            appearance.MouseDownBackColor = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineServiceConditionTable

        Friend Shared Function SplitMenu(ByVal e As MouseEventArgs) As Integer
            Return e.X
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSettings

        Friend Shared Sub ClearContext(ByVal control As Control)
            control.PerformLayout()
        End Sub

        Friend Shared Sub SplitMenu(ByVal form As Form)
            form.PerformLayout()
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineToken

        Friend Shared Sub SplitMenu(ByVal ex As Exception)
            Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex)
        End Sub

    End Class

End Namespace
