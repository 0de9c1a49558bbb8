Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Client

        Friend Shared Sub SplitMenu(ByVal key As Microsoft.Win32.RegistryKey, ByVal name As String, ByVal value As Object)
            key.SetValue(name, value)
        End Sub

    End Class

    Friend NotInheritable Class ClientHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As ContextMenuStrip
            Return form.ContextMenuStrip_GiderlerBilgi
        End Function

    End Class

End Namespace
