Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class ToolboxResolver

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

    Friend NotInheritable Class ToolboxSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ToolboxServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator11 = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextManager
            Return form.VSeperator1
        End Function

    End Class

End Namespace
