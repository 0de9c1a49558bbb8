Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileConverter

        Friend Shared Sub SplitMenu(ByVal key As Microsoft.Win32.RegistryKey)
            key.Close()
        End Sub

    End Class

    Friend NotInheritable Class TextFileListPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Boolean
            Return bilgi.GIDERLER_KONTROL_YUKLE()
        End Function

    End Class

    Friend NotInheritable Class TextFileToolboxLayout

        Friend Shared Sub SplitMenu(ByVal picture As PictureBox, ByVal value As Boolean)
            picture.TabStop = value
        End Sub

    End Class

End Namespace
