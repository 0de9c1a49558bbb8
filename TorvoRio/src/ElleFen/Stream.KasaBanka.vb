Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label8
        End Function

    End Class

    Friend NotInheritable Class StreamScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.SonAltıAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class StreamSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As DataGridViewTextBoxColumn
            Return form.C_ISLEM_NO
        End Function

    End Class

    Friend NotInheritable Class StreamStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As DataGridViewTextBoxColumn)
            form.C_ACIKLAMA = value
        End Sub

    End Class

End Namespace
