Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

    Friend NotInheritable Class RegistryContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ElleFen.ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryDesignerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator4 = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.İşlemTürüAlfabetikAZToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class RegistryInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DateTimePicker)
            form.DT_TARIH = value
        End Sub

    End Class

    Friend NotInheritable Class RegistryProviderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class RegistryScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yenile
        End Function

    End Class

End Namespace
