Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class TemplateConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class TemplateLayout

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Button
            Return form.Button_Onceki
        End Function

    End Class

    Partial Friend NotInheritable Class TemplateLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.EnDusukTutarToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class TemplateQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonUcAykiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
