Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OptionsProvider

        Friend Shared Function SplitMenu(ByVal sinif As Class1, ByVal deger As String, ByVal tipi As Class1.FORMATLAMATIPI) As String
            Return sinif.FORMATLA(deger, tipi)
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsStream

        Friend Shared Function SplitMenu(ByVal root As Microsoft.Win32.RegistryKey, ByVal name As String, ByVal writable As Boolean) As Microsoft.Win32.RegistryKey
            Return root.OpenSubKey(name, writable)
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Boolean
            Return bilgi.KRITIKSTOKSEVIYE_KONTROL_YUKLE()
        End Function

    End Class

End Namespace
