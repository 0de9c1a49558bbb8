Namespace ElleFen

    Partial Friend NotInheritable Class DeviceCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonÜçAydakiFaturalarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DeviceLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.ÖnceYeniKaydedilenlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_Adres
        End Function

    End Class

    Friend NotInheritable Class DeviceSetToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class DeviceSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.ÖnceYeniKaydedilenlerToolStripMenuItem
        End Function

    End Class

End Namespace
