Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveEventArgs

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As NumericUpDown
            Return form.NumericUpDown1
        End Function

    End Class

    Friend NotInheritable Class DriveListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_KasadanIslemYap
        End Function

    End Class

    Friend NotInheritable Class DriveSet

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.Combo_Borclu_Cari
        End Function

    End Class

End Namespace
