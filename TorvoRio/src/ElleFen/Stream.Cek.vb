Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamProvider

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.Label_CiroCari
        End Function

    End Class

    Friend NotInheritable Class StreamTreeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Ekle_VerilenCek
        End Function

    End Class

End Namespace
