Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FileAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

    Friend NotInheritable Class FileDictionaryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As BANKA_ANA) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class FileEditorConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_GenelGelirEkle
        End Function

    End Class

    Friend NotInheritable Class FileInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_CIKAN
        End Function

    End Class

    Friend NotInheritable Class FileQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class FileScopeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label7
        End Function

    End Class

    Friend NotInheritable Class FileServiceConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label9
        End Function

    End Class

    Friend NotInheritable Class FileTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

End Namespace
