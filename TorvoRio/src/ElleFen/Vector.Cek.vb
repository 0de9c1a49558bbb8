Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class VectorCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

    Friend NotInheritable Class VectorDesignerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.BTN_IADE = value
        End Sub

    End Class

    Friend NotInheritable Class VectorInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.BTN_SORGULA = value
        End Sub

    End Class

    Friend NotInheritable Class VectorSerializerProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Borclu_Yetkili = value
        End Sub

    End Class

End Namespace
