Imports TorvoRio

Namespace ElleFen

    Partial Class PackageCollectionProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label12 = value
        End Sub

    End Class

    Partial Class PackageConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_Vazgec = value
        End Sub

    End Class

    Partial Class PackageListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Partial Class PackageProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_VerilenSenet = value
        End Sub

    End Class

    Partial Class PackageSerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_TARIH = value
        End Sub

    End Class

    Partial Class PackageServiceProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

End Namespace
