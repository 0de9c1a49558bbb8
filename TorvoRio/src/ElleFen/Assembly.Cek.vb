Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyOptionsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Kefil_Telefon = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyQueueProjectScope

        Friend Shared Function SplitMenu(ByVal value As Decimal) As Double
            Return Convert.ToDouble(value)
        End Function

    End Class

    Friend NotInheritable Class AssemblySetProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Panel)
            form.PANEL_TANIMLAR_BAR = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

End Namespace
