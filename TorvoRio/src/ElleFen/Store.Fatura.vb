Namespace ElleFen

    Partial Friend NotInheritable Class StoreContext

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal id As Long, ByVal column As String)
            sql.FATURA_EKBILGI_SIL(id, column)
        End Sub

    End Class

    Partial Friend NotInheritable Class StoreSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As CheckBox
            Return form.Check_StokHareketler
        End Function

    End Class

    Friend NotInheritable Class StoreTable

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As DataGridView
            Return form.DataGridView1
        End Function

    End Class

    Friend NotInheritable Class StoreTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As Label
            Return form.Label8
        End Function

    End Class

End Namespace
