Namespace ElleFen

    Friend NotInheritable Class EmulatorTree

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Stok, ByVal id As Long, ByVal column As String)
            sql.STOK_HAREKET_SIL(id, column)
        End Sub

    End Class

    Friend NotInheritable Class EmulatorTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Button
            Return form.Button_CekDuzenle
        End Function

    End Class

End Namespace
