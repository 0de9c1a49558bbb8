Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActionDictionaryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As FolderBrowserDialog
            Return form.FolderBrowserDialog1
        End Function

    End Class

End Namespace
