Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class Class_Query

    Function GIDER_HAREKETLER_DETAYLI_QUERY(ByVal GIDER_ID As String,
                                             ByVal ILK_TARIH As String,
                                             ByVal SON_TARIH As String,
                                             ByVal GIDER_HAREKET_ISLEM_NO As String,
                                             ByVal KASA_ID As String,
                                             ByVal BANKA_ID As String,
                                             ByVal ACIKLAMA As String,
                                             ByVal KUCUK_TUTAR As String,
                                             ByVal BUYUK_TUTAR As String) As DataSet

        If ILK_TARIH.Length > 1 Then
            ILK_TARIH = ILK_TARIH.Substring(0, 11) & " 00:00:00.0000"
        Else
            ILK_TARIH = "1900-01-01 00:00:00.0000"
        End If
        If SON_TARIH.Length > 1 Then
            SON_TARIH = SON_TARIH.Substring(0, 11) & " 23:59:59.9999"
        Else
            SON_TARIH = "2700-01-01 23:59:59.9999"
        End If


        Dim dataset As New DataSet
        Dim QUERY As String = "select * from GIDER_HAREKETLER"
        Dim ALT_QUERY As String = ""
        Dim ALT_KASA_QUERY As String = ""
        Dim ALT_BANKA_QUERY As String = ""
        Dim ALT_ACIKLAMA_QUERY As String = ""


        If GIDER_ID.Length > 0 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and HAREKET_YAPILAN_GIDER_ID='{1}')", ALT_QUERY, GIDER_ID.Replace("'", "''"))
            Else
                ALT_QUERY = String.Format(" (HAREKET_YAPILAN_GIDER_ID='{0}')", GIDER_ID.Replace("'", "''"))
            End If

        End If

        If ILK_TARIH.Length > 1 And SON_TARIH.Length > 1 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and GIDER_HAREKET_ISLEM_TARIHI between '{1}' and '{2}')", ALT_QUERY, ILK_TARIH.Replace("'", "''"), SON_TARIH.Replace("'", "''"))
            Else
                ALT_QUERY = String.Format(" (GIDER_HAREKET_ISLEM_TARIHI between '{0}' and '{1}')", ILK_TARIH.Replace("'", "''"), SON_TARIH.Replace("'", "''"))
            End If

        End If

        If GIDER_HAREKET_ISLEM_NO.Length > 0 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and position(upper('{1}') in GIDER_HAREKET_ISLEM_ID)>0)", ALT_QUERY, GIDER_HAREKET_ISLEM_NO.Replace("'", "''"))
            Else
                ALT_QUERY = String.Format(" (position(upper('{0}') in GIDER_HAREKET_ISLEM_ID)>0)", GIDER_HAREKET_ISLEM_NO.Replace("'", "''"))
            End If

        End If

        If KUCUK_TUTAR > 0 And BUYUK_TUTAR > 0 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and GIDER_HAREKET_TUTAR BETWEEN '{1}' and '{2}')", ALT_QUERY, nextVersion.SAYI_DUZELT(KUCUK_TUTAR), nextVersion.SAYI_DUZELT(BUYUK_TUTAR))
            Else
                ALT_QUERY = String.Format(" (GIDER_HAREKET_TUTAR BETWEEN '{0}' and '{1}')", nextVersion.SAYI_DUZELT(KUCUK_TUTAR), nextVersion.SAYI_DUZELT(BUYUK_TUTAR))
            End If

        ElseIf KUCUK_TUTAR = 0 And BUYUK_TUTAR > 0 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and GIDER_HAREKET_TUTAR <= '{1}')", ALT_QUERY, nextVersion.SAYI_DUZELT(BUYUK_TUTAR))
            Else
                ALT_QUERY = String.Format(" (GIDER_HAREKET_TUTAR <= '{0}')", nextVersion.SAYI_DUZELT(BUYUK_TUTAR))
            End If
        ElseIf KUCUK_TUTAR > 0 And BUYUK_TUTAR = 0 Then

            If ALT_QUERY.Length > 0 Then
                ALT_QUERY = String.Format(" ({0} and GIDER_HAREKET_TUTAR >= '{1}')", ALT_QUERY, nextVersion.SAYI_DUZELT(KUCUK_TUTAR))
            Else
                ALT_QUERY = String.Format(" (GIDER_HAREKET_TUTAR >= '{0}')", nextVersion.SAYI_DUZELT(KUCUK_TUTAR))
            End If
        End If

        If BANKA_ID.Length > 0 Then

            If ALT_BANKA_QUERY.Length > 0 Then
                ALT_BANKA_QUERY = String.Format(" ({0} or HAREKET_YAPILAN_BANKA_ID='{1}')", ALT_BANKA_QUERY, BANKA_ID.Replace("'", "''"))
            Else
                ALT_BANKA_QUERY = String.Format(" (HAREKET_YAPILAN_BANKA_ID='{0}')", BANKA_ID.Replace("'", "''"))
            End If
        End If

        If KASA_ID.Length > 0 Then

            If ALT_KASA_QUERY.Length > 0 Then
                ALT_KASA_QUERY = String.Format(" ({0} or HAREKET_YAPILAN_KASA_ID='{1}')", ALT_KASA_QUERY, KASA_ID.Replace("'", "''"))
            Else
                ALT_KASA_QUERY = String.Format(" (HAREKET_YAPILAN_KASA_ID='{0}')", KASA_ID.Replace("'", "''"))
            End If
        End If

        If ACIKLAMA.Length > 0 Then

            If ALT_ACIKLAMA_QUERY.Length > 0 Then
                ALT_ACIKLAMA_QUERY = String.Format(" ({0} or position(upper('{1}') in GIDER_ACIKLAMA)>0)", ALT_ACIKLAMA_QUERY, ACIKLAMA.Replace("'", "''"))
            Else
                ALT_ACIKLAMA_QUERY = String.Format(" (position(upper('{0}') in GIDER_ACIKLAMA)>0)", ACIKLAMA.Replace("'", "''"))
            End If
        End If

        If ALT_QUERY.Length > 0 Then

            If ALT_KASA_QUERY.Length > 0 Then
                ALT_KASA_QUERY = String.Format(" and {0}", ALT_KASA_QUERY)
            End If

        End If

        If ALT_QUERY.Length > 0 Then

            If ALT_BANKA_QUERY.Length > 0 Then
                ALT_BANKA_QUERY = String.Format(" and {0}", ALT_BANKA_QUERY)
            End If

        End If

        If ALT_QUERY.Length > 0 Then

            If ALT_ACIKLAMA_QUERY.Length > 0 Then
                ALT_ACIKLAMA_QUERY = String.Format(" and {0}", ALT_ACIKLAMA_QUERY)
            End If

        End If

        QUERY = String.Format("{0} where ({1}{2}{3}{4})", QUERY, ALT_QUERY, ALT_KASA_QUERY, ALT_BANKA_QUERY, ALT_ACIKLAMA_QUERY)
        QUERY = String.Format("{0} ORDER BY ", QUERY)

        Select Case GIDER___GIDER_HAREKET_SECILEN_SIRALAMA

            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
                QUERY = String.Format("{0} GIDER_HAREKET_TUTAR desc", QUERY)
            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR
                QUERY = String.Format("{0} GIDER_HAREKET_TUTAR asc", QUERY)
            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                QUERY = String.Format("{0} GIDER_HAREKET_ISLEM_ID asc", QUERY)
            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                QUERY = String.Format("{0} GIDER_HAREKET_ISLEM_ID desc", QUERY)
            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.ALFABETIK_A_Z
                QUERY = String.Format("{0} GIDER_ADI asc,GIDER_HAREKET_ISLEM_ID asc", QUERY)
            Case Class_Query.GIDER_HAREKETLER_SIRALAMA.ALFABETIK_Z_A
                QUERY = String.Format("{0} GIDER_ADI desc,GIDER_HAREKET_ISLEM_ID asc", QUERY)

        End Select

        dataset = nextVersion.DATASET_DOLDUR(QUERY)
        Return dataset
    End Function

End Class
End Namespace
