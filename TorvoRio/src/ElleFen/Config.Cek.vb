Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigEventArgs

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_CekSenet, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal numarasi As String, ByVal vadeTarihi As String, ByVal aciklama As String, ByVal durumu As String, ByVal gun As Integer, ByVal kesideYeri As String, ByVal tutar As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            sql.CEK_SENET_GUNCELLE(id, column, tarih, islemNo, numarasi, vadeTarihi, aciklama, durumu, gun, kesideYeri, tutar, cariId, cariKodu, cariUnvani)
        End Sub

    End Class

    Friend NotInheritable Class ConfigFactoryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_BankaSec
        End Function

    End Class

    Friend NotInheritable Class ConfigInfoProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label3
        End Function

    End Class

    Friend NotInheritable Class ConfigLoaderProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label10 = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigProvider

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Friend NotInheritable Class ConfigScopeProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_KesideYeri = value
        End Sub

    End Class

End Namespace
