Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DomainConverter

        Friend Shared Function SplitMenu(ByVal form As BARKOD_YAZDIR) As DCF_TEXT
            Return form.TEXT_SATISFIYATI1
        End Function

    End Class

    Friend NotInheritable Class DomainDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As Button
            Return form.Button_Kaydet_AraGrup
        End Function

    End Class

    Friend NotInheritable Class DomainEventArgs

        Friend Shared Function SplitMenu(ByVal value As Object) As Double
            Return CDbl(value)
        End Function

    End Class

    Friend NotInheritable Class DomainInvoker

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DC_TEXT
            Return form.Text_Grup
        End Function

    End Class

    Friend NotInheritable Class DomainLayoutPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

    Friend NotInheritable Class DomainPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

    Friend NotInheritable Class DomainTableToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Button)
            form.Button_Vazgec = value
        End Sub

    End Class

End Namespace
