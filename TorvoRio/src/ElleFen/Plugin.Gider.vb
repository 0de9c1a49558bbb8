Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PluginConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_Tutar = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PluginDictionaryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_GOSTER
        End Function

    End Class

    Partial Friend NotInheritable Class PluginLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PluginQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

End Namespace
