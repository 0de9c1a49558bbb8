Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class BookmarkCollection

        Friend Shared Sub SplitMenu(ByVal key As Microsoft.Win32.RegistryKey)
            key.Close()
        End Sub

    End Class

    Friend NotInheritable Class BookmarkFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As GIRIS) As Control
            Return form.COMBO_CALISMAYILI
        End Function

    End Class

    Friend NotInheritable Class BookmarkInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi, ByVal value As Integer)
            bilgi.GIDERLERKONTROLBACKCOLOR = value
        End Sub

    End Class

End Namespace
