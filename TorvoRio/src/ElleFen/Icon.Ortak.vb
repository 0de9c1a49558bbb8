Namespace ElleFen

    Friend NotInheritable Class IconEditorConditionTable

        Friend Shared Function SplitMenu(ByVal e As MouseEventArgs) As Integer
            Return e.Y
        End Function

    End Class

    Friend NotInheritable Class IconManager

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_CekSenet, ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal CEKNUMARASI As String, ByVal VADE_TARIHI As String, ByVal ACIKLAMA As String, ByVal DURUMU As String, ByVal CEK_TURU As String, ByVal GUN As Integer, ByVal KESIDEYERI As String, ByVal TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
            sql.CEK_EKLE(TARIH, ISLEM_NO, CEKNUMARASI, VADE_TARIHI, ACIKLAMA, DURUMU, CEK_TURU, GUN, KESIDEYERI, TUTAR, CARI_ID, CARI_KODU, CARI_UNVANI)
        End Sub

    End Class

    Friend NotInheritable Class IconTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal table As Hashtable, ByVal key As Object) As Boolean
            Return table.ContainsKey(key)
        End Function

    End Class

End Namespace
