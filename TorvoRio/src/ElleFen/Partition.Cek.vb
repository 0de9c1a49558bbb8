Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PartitionFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_Sirala_Senetler
        End Function

    End Class

End Namespace
