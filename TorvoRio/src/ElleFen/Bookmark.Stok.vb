Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label2 = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkLayoutPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Button)
            form.Button_Kaydet_AltGrup = value
        End Sub

    End Class

    Friend NotInheritable Class BookmarkManagerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_Goruntule
        End Function

    End Class

    Friend NotInheritable Class BookmarkTypeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label11
        End Function

    End Class

End Namespace
