Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class RegistryDesigner

        Friend Shared Sub SplitMenu(ByVal key As Microsoft.Win32.RegistryKey, ByVal name As String, ByVal throwOnMissing As Boolean)
            key.DeleteValue(name, throwOnMissing)
        End Sub

    End Class

    Friend NotInheritable Class RegistryInfo

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.GIDER_HAREKETLER_LISTESI_DIZAYN_OKU()
        End Function

    End Class

End Namespace
