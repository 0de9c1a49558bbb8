Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ProcessDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ID = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Label
            Return form.Label2
        End Function

    End Class

    Friend NotInheritable Class ProcessStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator15 = value
        End Sub

    End Class

    Friend NotInheritable Class ProcessTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

End Namespace
