Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ContextContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Ekle_AlinanSenet = value
        End Sub

    End Class

    Friend NotInheritable Class ContextDesigner

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class ContextOptionsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridViewTextBoxColumn)
            form.C_ISLEM = value
        End Sub

    End Class

    Friend NotInheritable Class ContextResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_VadeTarihi
        End Function

    End Class

    Friend NotInheritable Class ContextServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_EnYuksekTutar
        End Function

    End Class

End Namespace
