Namespace ElleFen

    Partial Friend NotInheritable Class MenuItemFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal form As System.Windows.Forms.Form, ByVal grid As DataGridView)
            design.FORM_KAPANIRKEN(form, grid)
        End Sub

    End Class

End Namespace
