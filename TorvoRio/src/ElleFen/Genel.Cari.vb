Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GenelIslem

        Friend Shared IslemKayitID As Long

        Friend Shared Function KayitIDBul(ByVal no As Long, ByVal alan As String, ByVal tablo As String) As Long
            Return SelectionLoader.SonNumaraGetir(no, alan, tablo)
        End Function

        Friend Shared Sub IslemBilgisiKaydet(ByVal aciklama As String, ByVal kullanici As String, ByVal islemTipi As Integer, ByVal gorunum As Integer, ByVal kayitNo As Long, ByVal baslangic As String, ByVal bitis As String)
            SelectionLoader.IslemKaydet(aciklama, kullanici, CType(islemTipi, Class_KayitGoster.ISLEM_BILGI_ID), CType(gorunum, SelectionLoader.ViewSerializer), kayitNo, baslangic, bitis)
        End Sub

        Friend Shared ReadOnly Property SqlCari As Class_SQL_Cari
            Get
                Return SelectionLoader.doj
            End Get
        End Property

        Friend Shared ReadOnly Property SqlKasa As Class_SQL_Kasa
            Get
                Return SelectionLoader.doi
            End Get
        End Property

        Friend Shared ReadOnly Property KullaniciAdi As String
            Get
                Return KULLANICI_ADI_SOYADI
            End Get
        End Property

    End Class

End Namespace
