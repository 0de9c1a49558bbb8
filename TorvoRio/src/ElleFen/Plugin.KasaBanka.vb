Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Timer)
            form.Timer1 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Panel
            Return form.Panel1
        End Function

    End Class

    Friend NotInheritable Class PluginSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator20 = value
        End Sub

    End Class

    Friend NotInheritable Class PluginTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As BANKA_ANA)
            form.BANKA_ARA()
        End Sub

    End Class

End Namespace
