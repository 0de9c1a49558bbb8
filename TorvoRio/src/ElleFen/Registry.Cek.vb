Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryEventArgsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Kefil_Cari = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

    Friend NotInheritable Class RegistrySite

        Friend Shared Sub SplitMenu(ByVal control As NumericUpDown, ByVal value As Decimal)
            control.Value = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator8
        End Function

    End Class

End Namespace
