Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ContextAttributePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Button)
            form.Button_Vazgec = value
        End Sub

    End Class

    Friend NotInheritable Class ContextEventArgsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class ContextFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal path As String) As System.IO.DirectoryInfo
            Return New System.IO.DirectoryInfo(path)
        End Function

    End Class

    Friend NotInheritable Class ContextPartitionSettings

        Friend Shared Sub SplitMenu(ByVal control As Control)
            control.Select()
        End Sub

    End Class

    Friend NotInheritable Class ContextStackPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Partial Friend NotInheritable Class ContextTablePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Button)
            form.Button_Kaydet = value
        End Sub

    End Class

End Namespace
