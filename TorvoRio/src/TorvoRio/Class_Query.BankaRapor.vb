Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_Query

    Public Function RAPOR___BANKA_BAKIYELER_LISTESI_QUERY(BANKA_KODU As String, BANKA_HESAP_ADI As String, BANKA_ADI As String, BANKA_HESAP_NO As String, BANKA_IBAN_NO As String, BANKA_HESAP_TURU As String, BANKA_DURUMU As String, FILTRE As String) As DataSet
        Dim ds As New DataSet
        Dim StrQuery As String
        Dim strSelect As String
        Dim strWhere As String
        Dim strOrderBy As String


        strSelect = "SELECT * From BANKA"
        strWhere = String.Empty
        strOrderBy = String.Empty

        If BANKA_KODU <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "BANKA_KODU", BANKA_KODU)
        End If

        If BANKA_HESAP_ADI <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "BANKA_HESAP_ADI", BANKA_HESAP_ADI)
        End If

        If BANKA_ADI <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "BANKA_ADI", BANKA_ADI)
        End If

        If BANKA_HESAP_NO <> Nothing Then
            strOrderBy = Class_Basarili_Islemler.SqlConditionsAdd(strOrderBy, "BANKA_HESAP_NO", BANKA_HESAP_NO)
        End If

        If BANKA_IBAN_NO <> Nothing Then
            strOrderBy = Class_Basarili_Islemler.SqlConditionsAdd(strOrderBy, "BANKA_IBAN_NO", BANKA_IBAN_NO)
        End If

        If BANKA_HESAP_TURU <> Nothing Then
            strOrderBy = Class_Basarili_Islemler.SqlConditionsAdd(strOrderBy, "BANKA_HESAP_TURU", BANKA_HESAP_TURU)
        End If

        If BANKA_DURUMU <> Nothing Then
            strOrderBy = Class_Basarili_Islemler.SqlConditionsAdd(strOrderBy, "BANKA_DURUMU", BANKA_DURUMU)
        End If

        If FILTRE <> Nothing Then
            strOrderBy = Class_Basarili_Islemler.SqlConditionsAdd(strOrderBy, "FILTRE", FILTRE)
        End If

        If strOrderBy <> Nothing Then
            If strWhere = Nothing Then
                strWhere = strOrderBy
            Else
                strWhere = strWhere & " AND " & strOrderBy
            End If
        End If

        If strWhere = Nothing Then
            StrQuery = strSelect
        Else
            StrQuery = strSelect & Class_Sabitler.QueryWhere & strWhere
        End If

        ds = Class_Genel.Sql_Get_Data(StrQuery)
        Return ds
    End Function

    Public Function RAPOR_BANKA_HAREKETLER_LISTESI_QUERY(ILK_TARIH As String, SON_TARIH As String, BANKA_ID As String, CARI_ID As String, KASA_ID As String, ISLEM_TURU As String, FILTRE As String, ACIKLAMA As String, ISLEM_NO As String) As DataSet
        Dim StrQuery As String
        Dim strSelect As String
        Dim strWhere As String
        Dim strWhere2 As String
        Dim strWhere3 As String

        If ILK_TARIH <> Nothing Then
            ILK_TARIH = Class_Basarili_Islemler.TarihKontrol(ILK_TARIH)
        Else
            ILK_TARIH = "1899.12.30"
        End If

        If SON_TARIH <> Nothing Then
            SON_TARIH = Class_Basarili_Islemler.TarihKontrol(SON_TARIH)
        Else
            SON_TARIH = "2100.12.30"
        End If

        strSelect = "SELECT * From BANKA_HAREKET"
        strWhere = String.Empty
        strWhere2 = String.Empty
        strWhere3 = String.Empty

        If ILK_TARIH <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlBetweenConditionsAddWithDate(strWhere, "ISLEM_TARIHI", ILK_TARIH, SON_TARIH)
        End If

        If BANKA_ID <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "BANKA_ID", BANKA_ID)
        End If

        If CARI_ID <> Nothing Then
            strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd(strWhere2, "CARI_ID", CARI_ID)
        End If

        If KASA_ID <> Nothing Then
            strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd(strWhere2, "KASA_ID", KASA_ID)
        End If

        If FILTRE <> Nothing Then
            If FILTRE = "ALACAK" Then
                If strWhere2 <> Nothing Then
                    strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd_NotNull(strWhere2, "CARI_ID")
                Else
                    strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd_NotNull(strWhere2, "CARI_ID")
                End If
            ElseIf FILTRE = "BORC" Then
                If strWhere2 <> Nothing Then
                    strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd_NotNull(strWhere2, "CARI_ID")
                Else
                    strWhere2 = Class_Basarili_Islemler.SqlConditionsAdd_NotNull(strWhere2, "CARI_ID")
                End If
            End If
        End If

        If ISLEM_TURU <> Nothing Then
            strWhere3 = Class_Basarili_Islemler.SqlConditionsAdd(strWhere3, "ISLEM_TURU", ISLEM_TURU)
        End If

        If ACIKLAMA <> Nothing Then
            strWhere3 = Class_Basarili_Islemler.SqlConditionsAdd(strWhere3, "ACIKLAMA", ACIKLAMA)
        End If

        If ISLEM_NO <> Nothing Then
            strWhere3 = Class_Basarili_Islemler.SqlConditionsAdd(strWhere3, "ISLEM_NO", ISLEM_NO)
        End If

        If strWhere2 <> Nothing Then
            If strWhere = Nothing Then
                strWhere = strWhere2
            Else
                strWhere = strWhere & " AND " & strWhere2
            End If
        End If

        If strWhere3 <> Nothing Then
            If strWhere = Nothing Then
                strWhere = strWhere3
            Else
                strWhere = strWhere & " AND " & strWhere3
            End If
        End If

        If strWhere = Nothing Then
            StrQuery = strSelect
        Else
            StrQuery = strSelect & Class_Sabitler.QueryWhere & strWhere
        End If

        Dim ds As New DataSet
        ds = Class_Genel.Sql_Get_Data(StrQuery)
        Return ds
    End Function

    Public Function GIDER_HAREKETLER_LISTESI_QUERY(ILK_TARIH As String, SON_TARIH As String, GIDER_HAREKET_ISLEM_NO As String, GIDER_HAREKET_GIDER_KODU As String, GIDER_HAREKET_GIDER_ADI As String, ISLEM_TURU As String, ACIKLAMA As String) As DataSet
        Dim ds As New DataSet
        Dim StrQuery As String
        Dim strSelect As String
        Dim strWhere As String

        If ILK_TARIH <> Nothing Then
            ILK_TARIH = Class_Basarili_Islemler.TarihKontrol(ILK_TARIH)
        Else
            ILK_TARIH = "1899.12.30"
        End If

        If SON_TARIH <> Nothing Then
            SON_TARIH = Class_Basarili_Islemler.TarihKontrol(SON_TARIH)
        Else
            SON_TARIH = "2100.12.30"
        End If

        Dim SubSelect As String
        Dim strSelectAdd As String
        SubSelect = "SELECT * From GIDER_HAREKET WHERE ISLEM_TARIHI BETWEEN '" & Replace(ILK_TARIH, "'", "''") & "' AND '" & Replace(SON_TARIH, "'", "''") & "'"
        strSelectAdd = SubSelect

        strSelect = strSelectAdd
        strWhere = String.Empty

        If GIDER_HAREKET_ISLEM_NO <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "ISLEM_NO", GIDER_HAREKET_ISLEM_NO)
        End If

        If ISLEM_TURU <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "ISLEM_TURU", ISLEM_TURU)
        End If

        If GIDER_HAREKET_GIDER_KODU <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "GIDER_KODU", GIDER_HAREKET_GIDER_KODU)
        End If

        If GIDER_HAREKET_GIDER_ADI <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "GIDER_ADI", GIDER_HAREKET_GIDER_ADI)
        End If

        If ACIKLAMA <> Nothing Then
            strWhere = Class_Basarili_Islemler.SqlConditionsAdd(strWhere, "ACIKLAMA", ACIKLAMA)
        End If

        If strWhere <> Nothing Then
            strSelect = strSelect & Class_Sabitler.QueryWhere & strWhere
        End If

        Select Case GIDER___GIDER_HAREKET_SECILEN_SIRALAMA
            Case GIDER_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
                strSelect = strSelect & Class_Sabitler.QueryOrderByDesc & "TUTAR"

            Case GIDER_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR
                strSelect = strSelect & Class_Sabitler.QueryOrderByAsc & "TUTAR"

            Case GIDER_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                strSelect = strSelect & Class_Sabitler.QueryOrderByAsc & "KAYIT_ZAMANI"

            Case GIDER_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                strSelect = strSelect & Class_Sabitler.QueryOrderByDesc & "KAYIT_ZAMANI"

            Case GIDER_HAREKETLER_SIRALAMA.ALFABETIK_A_Z
                strSelect = strSelect & Class_Sabitler.QueryOrderByAsc & "GIDER_ADI"

            Case GIDER_HAREKETLER_SIRALAMA.ALFABETIK_Z_A
                strSelect = strSelect & Class_Sabitler.QueryOrderByDesc & "GIDER_ADI"

        End Select

        StrQuery = strSelect

        ds = Class_Genel.Sql_Get_Data(StrQuery)
        Return ds
    End Function
End Class
End Namespace
