Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Partial Friend NotInheritable Class ComponentInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator14
        End Function

    End Class

    Friend NotInheritable Class ComponentLoader

        Friend Shared Function SplitMenu(ByVal form As KASA_KARTI_EKLE) As RadioButton
            Return form.Option_Pasif
        End Function

    End Class

    Friend NotInheritable Class ComponentResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_IptalSil = value
        End Sub

    End Class

End Namespace
