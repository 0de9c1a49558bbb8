Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

    Friend NotInheritable Class ComponentHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator1 = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentInvokerProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label13
        End Function

    End Class

    Friend NotInheritable Class ComponentLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal left As Boolean, ByVal right As Boolean) As Boolean
            Return left And right
        End Function

    End Class

    Friend NotInheritable Class ComponentLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentOptionsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

End Namespace
