Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Friend NotInheritable Class AddinListConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator11
        End Function

    End Class

    Friend NotInheritable Class AddinQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ISLEMBILGI
        End Function

    End Class

    Friend NotInheritable Class AddinStream

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKET_EKLE) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

End Namespace
