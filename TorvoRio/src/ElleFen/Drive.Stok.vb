Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveAttributePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class DriveLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal query As Class_Query, ByVal stockId As Long, ByVal firstDate As String, ByVal lastDate As String, ByVal number As String, ByVal kind As String, ByVal description As String) As DataSet
            Return query.STOK_HAREKETLER_LISTESI_QUERY(stockId, firstDate, lastDate, number, kind, description)
        End Function

    End Class

    Friend NotInheritable Class DriveOptionsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator2 = value
        End Sub

    End Class

    Friend NotInheritable Class DriveResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator1
        End Function

    End Class

    Friend NotInheritable Class DriveSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Button
            Return form.Button_DetayliAra
        End Function

    End Class

    Friend NotInheritable Class DriveSettings

        Friend Shared Sub SplitMenu(ByVal builder As System.Text.StringBuilder, ByVal format As String, ByVal value As Object)
            builder.AppendFormat(format, value)
        End Sub

    End Class

    Friend NotInheritable Class DriveStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class DriveTypePartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

End Namespace
