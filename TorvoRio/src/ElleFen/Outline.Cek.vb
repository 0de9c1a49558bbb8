Imports TorvoRio

Namespace ElleFen

    Partial Class OutlineCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Partial Class OutlineContextToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.Button_Goster
        End Function

    End Class

    Partial Class OutlineDesignerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Partial Class OutlineLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

    Partial Class OutlineStream

        Friend Shared Function SplitMenu(ByVal control As NumericUpDown) As Decimal
            Return control.Value
        End Function

    End Class

    Partial Class OutlineTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator16 = value
        End Sub

    End Class

    Partial Class OutlineToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_GUN
        End Function

    End Class

End Namespace
