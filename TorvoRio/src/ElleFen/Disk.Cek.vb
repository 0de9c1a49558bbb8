Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DiskCollectionToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class DiskConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabPage)
            form.TabPage_Bilgileri = value
        End Sub

    End Class

    Friend NotInheritable Class DiskEditor

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label6
        End Function

    End Class

    Friend NotInheritable Class DiskEventArgs

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.Label_Tutar
        End Function

    End Class

    Friend NotInheritable Class DiskListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LBL_TOPLAMKAYIT
        End Function

    End Class

    Friend NotInheritable Class DiskQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Panel
            Return form.Panel1
        End Function

    End Class

End Namespace
