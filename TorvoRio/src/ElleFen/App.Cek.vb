Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AppState

        Friend Shared Function CekSenetSql() As Class_SQL_CekSenet
            Return SelectionLoader.doo
        End Function

        Friend Shared Function CariSql() As Class_SQL_Cari
            Return SelectionLoader.doj
        End Function

        Friend Shared Function UserName() As String
            Return SelectionLoader.firstCaption
        End Function

        Friend Shared Sub WriteLog(ByVal aciklama As String, ByVal kullanici As String, ByVal islemTipi As Class_KayitGoster.ISLEM_BILGI_ID, ByVal gorunum As SelectionLoader.ViewSerializer, ByVal kayitNo As Long, ByVal baslangic As String, ByVal bitis As String)
            SelectionLoader.IslemKaydet(aciklama, kullanici, islemTipi, gorunum, kayitNo, baslangic, bitis)
        End Sub

    End Class

End Namespace
