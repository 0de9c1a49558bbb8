Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class EmulatorContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class EmulatorTokenProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_BankaIBANNo = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LBL_VERILENSENET = value
        End Sub

    End Class

    Friend NotInheritable Class EmulatorTypeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label8 = value
        End Sub

    End Class

End Namespace
