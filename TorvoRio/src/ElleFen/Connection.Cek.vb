Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConnectionDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.Button_Sil
        End Function

    End Class

    Friend NotInheritable Class ConnectionEventArgsProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_EvrakNo = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionHelperToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonAltıAydakiHareketlerToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ConnectionOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.ListeDizaynToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ConnectionSettings

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaSubesi
        End Function

    End Class

    Friend NotInheritable Class ConnectionStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As DataGridViewTextBoxColumn
            Return form.C_VADE
        End Function

    End Class

End Namespace
