Imports TorvoRio

Namespace ElleFen

    Partial Class DeploymentAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LBL_ALINANCEK
        End Function

    End Class

    Partial Class DeploymentEventArgs

        Friend Shared Sub ClearContext(ByVal combo As DC_COMBO, ByVal value As Boolean)
            combo.KILITLI = value
        End Sub

    End Class

    Partial Class DeploymentProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator8 = value
        End Sub

    End Class

    Partial Class DeploymentTableProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As NumericUpDown)
            form.NumericUpDown1 = value
        End Sub

    End Class

End Namespace
