Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class IconAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Partial Friend NotInheritable Class IconCollection

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DCF_TEXT
            Return form.Text_AylikGun
        End Function

    End Class

    Partial Friend NotInheritable Class IconCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.ListeleToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class IconHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ContextMenuStrip)
            form.ContextMenuStrip3 = value
        End Sub

    End Class

End Namespace
