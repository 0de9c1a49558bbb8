Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BuilderInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label16
        End Function

    End Class

    Friend NotInheritable Class BuilderTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator14 = value
        End Sub

    End Class

End Namespace
