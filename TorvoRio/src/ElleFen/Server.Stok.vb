Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ServerContext

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Friend NotInheritable Class ServerEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Friend NotInheritable Class ServerInfoPartitionSettings

        Friend Shared Sub SplitMenu(ByVal stok As Cls_Stok)
            stok.STOK_TANIMLAR_TUR_LISTESI_YUKLE()
        End Sub

    End Class

    Friend NotInheritable Class ServerManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Button
            Return form.Button_CariSec
        End Function

    End Class

    Friend NotInheritable Class ServerTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal file As System.IO.FileInfo) As String
            Return file.Name
        End Function

    End Class

End Namespace
