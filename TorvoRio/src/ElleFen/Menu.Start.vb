Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuAttribute

        Friend Shared Function SplitMenu(ByVal name As String, ByVal writable As Boolean) As Microsoft.Win32.RegistryKey
            Return Microsoft.Win32.Registry.CurrentUser.CreateSubKey(name, writable)
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Timer
            Return form.TMR_BILGIBACKCOLOR
        End Function

    End Class

    Friend NotInheritable Class MenuItemSettings

        Friend Shared caz As SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla

        Friend Shared Sub SplitMenu()
            Application.EnableVisualStyles()
        End Sub

    End Class

End Namespace
