Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkCollectionConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikZAToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkManagerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

    Friend NotInheritable Class BookmarkTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator19 = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

End Namespace
