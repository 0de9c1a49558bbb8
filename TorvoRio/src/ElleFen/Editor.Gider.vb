Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class EditorAttribute

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Button
            Return form.Button_Sonraki
        End Function

    End Class

    Partial Friend NotInheritable Class EditorAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.EnYuksekTutarToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class EditorFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component2 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class EditorScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component5 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class EditorSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Partial Friend NotInheritable Class EditorTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_HizliAra = value
        End Sub

    End Class

End Namespace
