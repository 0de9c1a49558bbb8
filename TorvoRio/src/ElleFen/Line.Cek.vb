Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class LineContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_CaridenIslemYap = value
        End Sub

    End Class

    Friend NotInheritable Class LineConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal control As NumericUpDown, ByVal value As Color)
            control.ForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class LineDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.Button_Ekle
        End Function

    End Class

    Friend NotInheritable Class LineFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

    Friend NotInheritable Class LineListProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridViewTextBoxColumn
            Return form.C_ISLEM
        End Function

    End Class

    Friend NotInheritable Class LineTokenConditionTable

        Friend Shared Function SplitMenu(ByVal combo As ComboBox) As Object
            Return combo.SelectedItem
        End Function

    End Class

    Friend NotInheritable Class LineTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator16
        End Function

    End Class

    Friend NotInheritable Class LineTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label19
        End Function

    End Class

End Namespace
