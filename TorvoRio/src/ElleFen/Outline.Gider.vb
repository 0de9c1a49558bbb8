Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ElleFen.ContextManager
            Return form.VSeperator4
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.DirectoryEditor)
            form.DirectoryEditor2 = value
        End Sub

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component14 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OutlineSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Goruntule = value
        End Sub

    End Class

End Namespace
