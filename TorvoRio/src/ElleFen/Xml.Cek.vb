Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileEventArgsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label18 = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator9 = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileProvider

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DCF_TEXT
            Return form.Text_Tutar
        End Function

    End Class

    Partial Class XmlFileSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip2 = value
        End Sub

    End Class

    Partial Class XmlFileStackProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

End Namespace
