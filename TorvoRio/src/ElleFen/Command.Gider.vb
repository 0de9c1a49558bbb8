Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class CommandQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonİkiHaftakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class CommandSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class CommandService

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

End Namespace
