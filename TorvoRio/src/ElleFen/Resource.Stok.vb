Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceEventArgsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TOPLU_FIYAT, ByVal value As DC_COMBO)
            form.ComboBox1 = value
        End Sub

    End Class

    Friend NotInheritable Class ResourceFactoryPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As Button
            Return form.Button_Vazgec
        End Function

    End Class

    Friend NotInheritable Class ResourceHelperPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ElleFen.ContextManager
            Return form.VSeperator4
        End Function

    End Class

    Friend NotInheritable Class ResourceLoaderPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class ResourcePartitionSettings

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Stok, ByVal id As Long, ByVal description As String, ByVal feature As String, ByVal picture As String)
            sql.STOK_KARTI_EK_BILGI_GUNCELLE(id, description, feature, picture)
        End Sub

    End Class

    Friend NotInheritable Class ResourceQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.Label15 = value
        End Sub

    End Class

End Namespace
