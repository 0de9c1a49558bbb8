Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BitmapEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label9 = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_CARI = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_SORGULA
        End Function

    End Class

    Friend NotInheritable Class BitmapSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapTableConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As Label)
            form.LABEL_FORMBILGI = value
        End Sub

    End Class

    Friend NotInheritable Class BitmapTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

End Namespace
