Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DriveAttribute

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As CheckBox
            Return form.CheckBox_Uyar
        End Function

    End Class

    Partial Friend NotInheritable Class DriveAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_KASA
        End Function

    End Class

    Partial Friend NotInheritable Class DriveHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SıfırlaToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DriveSerializer

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_EnDusukOdenenTarih
        End Function

    End Class

    Partial Friend NotInheritable Class DriveSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonBirYıldakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DriveServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.ListeleToolStripMenuItem = value
        End Sub

    End Class

End Namespace
