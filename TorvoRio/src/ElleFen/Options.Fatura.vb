Namespace ElleFen

    Partial Friend NotInheritable Class OptionsLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_HizliAra
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsListPartitionSettings

        Friend Shared Function SplitMenu(ByVal items As DataGridViewComboBoxCell.ObjectCollection, ByVal index As Integer) As Object
            Return items(index)
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsScope

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.DivideObject(left, right)
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsScopeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TURU = value
        End Sub

    End Class

End Namespace
