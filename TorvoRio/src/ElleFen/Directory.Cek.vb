Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DirectoryFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class DirectoryInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.BugünküHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class DirectoryScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DataGridViewTextBoxColumn)
            form.C_TURU = value
        End Sub

    End Class

    Friend NotInheritable Class DirectorySerializerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Friend NotInheritable Class DirectorySettings

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class DirectoryTypeProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label14
        End Function

    End Class

End Namespace
