Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As TabControl
            Return form.TabControl1
        End Function

    End Class

    Friend NotInheritable Class FormHelperProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class FormInfoProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Button)
            form.Button_BankaSec = value
        End Sub

    End Class

    Friend NotInheritable Class FormLayoutProjectScope

        Friend Shared Function SplitMenu(ByVal value As String) As Date
            Return CDate(value)
        End Function

    End Class

    Friend NotInheritable Class FormSettingsProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Friend NotInheritable Class FormToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LBL_ALINANCEK = value
        End Sub

    End Class

    Friend NotInheritable Class FormTreeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirHaftadakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
