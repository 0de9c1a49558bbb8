Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class FileOptionsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

    Partial Friend NotInheritable Class FileResolver

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class FileResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_SIL
        End Function

    End Class

End Namespace
