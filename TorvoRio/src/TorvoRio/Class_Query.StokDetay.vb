Namespace TorvoRio
Partial Public Class Class_Query

    Private nextVersion As New Class1

#Region "STOK HAREKETLERİ RAPORLAR"


    'stok hareketleri rapor

    Public Function STOK_HAREKETLER_DETAYLI_QUERY(ByVal STOK_ID As String, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal STOK_HAREKET_ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal STOK_GRUP As String, ByVal FILTRE As String, ByVal CARI_ID As String, ByVal ACIKLAMA As String) As DataSet
        STOK_ID = If(STOK_ID, "").Replace("'", "''")
        ILK_TARIH = If(ILK_TARIH, "").Replace("'", "''")
        SON_TARIH = If(SON_TARIH, "").Replace("'", "''")
        STOK_HAREKET_ISLEM_NO = If(STOK_HAREKET_ISLEM_NO, "").Replace("'", "''")
        ISLEM_TURU = If(ISLEM_TURU, "").Replace("'", "''")
        STOK_GRUP = If(STOK_GRUP, "").Replace("'", "''")
        CARI_ID = If(CARI_ID, "").Replace("'", "''")
        ACIKLAMA = If(ACIKLAMA, "").Replace("'", "''")

        Dim DR As DataSet = New DataSet
        Dim QUERY_SELECT As String = STOK_HAREKETLERI_SELECT_QUERY()

        Dim WHERE_STOK As String = New String("")
        Dim WHERE_GENERAL As String = New String("")
        Dim WHERE_OZELLIK As String = New String("")

        'stok hareketleri listesini filtreleme
        If ILK_TARIH <> Nothing Then
            If SON_TARIH <> Nothing Then
                If ILK_TARIH.Length > 4 Then
                    '10.06.2015 23:59:59.999 
                    Dim ILK As String = ILK_TARIH & " 00:00:00.000"  'ilk tarih
                    ILK_TARIH = "' " & ILK & "'"
                Else
                    ILK_TARIH = "' " & Nothing & "'"
                End If
                If SON_TARIH.Length > 4 Then
                    '10.06.2015 23:59:59.999
                    Dim SON As String = SON_TARIH & " 23:59:59.000"   'son tarih
                    SON_TARIH = "' " & SON & "'"
                Else
                    SON_TARIH = "' " & Nothing & "'"
                End If
            Else : SON_TARIH = "' " & Nothing & "'"
            End If
        Else : ILK_TARIH = "' " & Nothing & "'"
            SON_TARIH = "' " & Nothing & "'"
        End If
        If STOK_ID <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_STOK = WHERE_STOK & " WHERE SH.STOK_ID = '" & STOK_ID & "'"
            Else
                WHERE_STOK = WHERE_STOK & " WHERE SH.STOK_ID = '" & STOK_ID & "'"
            End If
        End If
        If ILK_TARIH <> "' " & Nothing & "'" And SON_TARIH <> "' " & Nothing & "'" Then
            If WHERE_STOK.Length > 0 Then
                WHERE_STOK = WHERE_STOK & " AND SH.ISLEM_TARIHI BETWEEN " & ILK_TARIH & " AND " & SON_TARIH
            Else
                WHERE_STOK = WHERE_STOK & " WHERE SH.ISLEM_TARIHI BETWEEN " & ILK_TARIH & " AND " & SON_TARIH
            End If
        End If
        If STOK_HAREKET_ISLEM_NO <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND SH.ISLEM_NO LIKE '%" & STOK_HAREKET_ISLEM_NO & "%' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE SH.ISLEM_NO LIKE '%" & STOK_HAREKET_ISLEM_NO & "%' COLLATE tr_TR "
            End If
        End If
        If ISLEM_TURU <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND SH.ISLEM_TURU LIKE '%" & ISLEM_TURU & "%' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE SH.ISLEM_TURU LIKE '%" & ISLEM_TURU & "%' COLLATE tr_TR "
            End If
        End If
        If STOK_GRUP <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND SH.GRUP_KODU LIKE '%" & STOK_GRUP & "%' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE SH.GRUP_KODU LIKE '%" & STOK_GRUP & "%' COLLATE tr_TR "
            End If
        End If
        If FILTRE <> Nothing Then
            If FILTRE = FORM_ANA._DONEM_OZELLIKLERI Then
                If WHERE_OZELLIK.Length > 0 Then
                    WHERE_OZELLIK = WHERE_OZELLIK & ""
                Else
                    WHERE_OZELLIK = WHERE_OZELLIK & ""
                End If
            ElseIf FILTRE = FORM_ANA._DONEM_KAYIT_RESTORE Then
                If WHERE_OZELLIK.Length > 0 Then
                    WHERE_OZELLIK = WHERE_OZELLIK & ""
                Else
                    WHERE_OZELLIK = WHERE_OZELLIK & ""
                End If
            End If
        End If
        If CARI_ID <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND SH.ILGILI_ID = '" & CARI_ID & "'"
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SH.ILGILI_ID = '" & CARI_ID & "'"
            End If
        End If
        If ACIKLAMA <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND SH.ACIKLAMA LIKE '%" & ACIKLAMA & "%' COLLATE tr_TR "
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SH.ACIKLAMA LIKE '%" & ACIKLAMA & "%' COLLATE tr_TR "
            End If
        End If
        If WHERE_GENERAL.Length > 0 Then
            If WHERE_STOK = Nothing Then
                QUERY_SELECT = QUERY_SELECT & WHERE_GENERAL
            Else
                QUERY_SELECT = QUERY_SELECT & WHERE_GENERAL & " AND" & WHERE_STOK.Substring(6)
            End If

        Else
            QUERY_SELECT = QUERY_SELECT & WHERE_STOK

        End If
        If WHERE_OZELLIK.Length > 0 Then
            If WHERE_GENERAL.Length > 0 Or WHERE_STOK.Length > 0 Then
                QUERY_SELECT = QUERY_SELECT & " AND" & WHERE_OZELLIK.Substring(6)
            Else
                QUERY_SELECT = QUERY_SELECT & WHERE_OZELLIK
            End If
        End If

        QUERY_SELECT = QUERY_SELECT & " ORDER BY "
        Select Case STOK___STOK_HAREKET_SECILEN_SIRALAMA
            Case STOK_HAREKETLER_SIRALAMA.EN_YUKSEK_SATIS
                QUERY_SELECT = QUERY_SELECT & " SH.SATIS_FIYATI DESC"

            Case STOK_HAREKETLER_SIRALAMA.EN_DUSUK_SATIS
                QUERY_SELECT = QUERY_SELECT & " SH.SATIS_FIYATI ASC"

            Case STOK_HAREKETLER_SIRALAMA.EN_YUKSEK_ALIS
                QUERY_SELECT = QUERY_SELECT & " SH.ALIS_FIYATI DESC"

            Case STOK_HAREKETLER_SIRALAMA.EN_DUSUK_ALIS
                QUERY_SELECT = QUERY_SELECT & " SH.ALIS_FIYATI ASC"

            Case STOK_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                QUERY_SELECT = QUERY_SELECT & " SH.START_DATE ASC"

            Case STOK_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                QUERY_SELECT = QUERY_SELECT & " SH.START_DATE DESC"

            Case STOK_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_A_Z
                QUERY_SELECT = QUERY_SELECT & " SH.ACIKLAMA COLLATE tr_TR ASC "

            Case STOK_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_Z_A
                QUERY_SELECT = QUERY_SELECT & " SH.ACIKLAMA COLLATE tr_TR DESC "

            Case STOK_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_A_Z
                QUERY_SELECT = QUERY_SELECT & " SH.ISLEM_TURU COLLATE tr_TR ASC "

            Case STOK_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_Z_A
                QUERY_SELECT = QUERY_SELECT & " SH.ISLEM_TURU COLLATE tr_TR DESC "

        End Select

        DR = DRIVER_SELECT(QUERY_SELECT)

        Return DR
    End Function

    'stok envanter listesi
    Public Function RAPOR___STOK_ENVANTER_LISTESI_QUERY(ByVal STOK_KODU As String, ByVal STOK_BARKODU As String, ByVal STOK_ADI As String, ByVal STOK_TUR As String, ByVal STOK_GRUP As String, ByVal STOK_ARA_GRUP As String, ByVal STOK_ALT_GRUP As String, ByVal STOK_DURUM As String, ByVal FILTRE As String, ByVal STOK_BIRIM As String, ByVal STOK_ALT_BIRIM As String, ByVal KRITIKSEVIYE As String, ByVal IADE As String) As DataSet
        STOK_KODU = If(STOK_KODU, "").Replace("'", "''")
        STOK_BARKODU = If(STOK_BARKODU, "").Replace("'", "''")
        STOK_ADI = If(STOK_ADI, "").Replace("'", "''")
        STOK_TUR = If(STOK_TUR, "").Replace("'", "''")
        STOK_GRUP = If(STOK_GRUP, "").Replace("'", "''")
        STOK_ARA_GRUP = If(STOK_ARA_GRUP, "").Replace("'", "''")
        STOK_ALT_GRUP = If(STOK_ALT_GRUP, "").Replace("'", "''")
        STOK_DURUM = If(STOK_DURUM, "").Replace("'", "''")
        FILTRE = If(FILTRE, "").Replace("'", "''")
        STOK_BIRIM = If(STOK_BIRIM, "").Replace("'", "''")
        STOK_ALT_BIRIM = If(STOK_ALT_BIRIM, "").Replace("'", "''")
        KRITIKSEVIYE = If(KRITIKSEVIYE, "").Replace("'", "''")

        Dim DR As DataSet = New DataSet
        Dim QUERY_SELECT As String = STOK_SELECT_QUERY()

        Dim WHERE_STOK As String = New String("")
        Dim WHERE_GENERAL As String = New String("")
        Dim WHERE_OZELLIK As String = New String("")


        If STOK_KODU <> Nothing Then
            If WHERE_STOK.Length > 0 Then
                WHERE_STOK = WHERE_STOK & " AND SK.KODU  LIKE '%" & STOK_KODU & "%' COLLATE tr_TR "
            Else
                WHERE_STOK = WHERE_STOK & " WHERE SK.KODU  LIKE '%" & STOK_KODU & "%' COLLATE tr_TR "
            End If
        End If
        If STOK_BARKODU <> Nothing Then
            If WHERE_STOK.Length > 0 Then
                WHERE_STOK = WHERE_STOK & " AND SK.BARKOD LIKE '%" & STOK_BARKODU & "%' COLLATE tr_TR "
            Else
                WHERE_STOK = WHERE_STOK & " WHERE SK.BARKOD LIKE '%" & STOK_BARKODU & "%' COLLATE tr_TR "
            End If
        End If
        If STOK_ADI <> Nothing Then
            If WHERE_STOK.Length > 0 Then
                WHERE_STOK = WHERE_STOK & " AND SK.TANIMI LIKE '%" & STOK_ADI & "%' COLLATE tr_TR "
            Else
                WHERE_STOK = WHERE_STOK & " WHERE SK.TANIMI LIKE '%" & STOK_ADI & "%' COLLATE tr_TR "
            End If
        End If
        If STOK_TUR <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND SK.STOK_ALT_TURU_ID = '" & STOK_TUR & "'"
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE SK.STOK_ALT_TURU_ID = '" & STOK_TUR & "'"
            End If
        End If
        If STOK_GRUP <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND GRUP.TANIMI = '" & STOK_GRUP & "' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE GRUP.TANIMI = '" & STOK_GRUP & "' COLLATE tr_TR "
            End If
        End If
        If STOK_ARA_GRUP <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND ARAGRUP.TANIMI = '" & STOK_ARA_GRUP & "' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE ARAGRUP.TANIMI = '" & STOK_ARA_GRUP & "' COLLATE tr_TR "
            End If
        End If
        If STOK_ALT_GRUP <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND ALTGRUP.TANIMI = '" & STOK_ALT_GRUP & "' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE ALTGRUP.TANIMI = '" & STOK_ALT_GRUP & "' COLLATE tr_TR "
            End If
        End If
        If STOK_DURUM <> Nothing Then
            If WHERE_GENERAL.Length > 0 Then
                WHERE_GENERAL = WHERE_GENERAL & " AND SK.DURUM = '" & STOK_DURUM & "' COLLATE tr_TR "
            Else
                WHERE_GENERAL = WHERE_GENERAL & " WHERE SK.DURUM = '" & STOK_DURUM & "' COLLATE tr_TR "
            End If

        End If
        If FILTRE <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND (SK.STOKTAN_FIRMA LIKE '%" & FILTRE & "%' COLLATE tr_TR OR SK.STOKTAN_LOKASYON LIKE '%" & FILTRE & "%' COLLATE tr_TR )"
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE (SK.STOKTAN_FIRMA LIKE '%" & FILTRE & "%' COLLATE tr_TR OR SK.STOKTAN_LOKASYON LIKE '%" & FILTRE & "%' COLLATE tr_TR )"
            End If

        End If
        If STOK_BIRIM <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.BIRIMI = '" & STOK_BIRIM & "'"
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.BIRIMI = '" & STOK_BIRIM & "'"
            End If
        End If
        If STOK_ALT_BIRIM <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.STOKTAN_KUTUDAKI_ADET <= '" & STOK_ALT_BIRIM & "'"
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.STOKTAN_KUTUDAKI_ADET <= '" & STOK_ALT_BIRIM & "'"
            End If
        End If
        If KRITIKSEVIYE <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.STOK_ENVANTER <= '" & KRITIKSEVIYE & "' COLLATE tr_TR "
            Else
                WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.STOK_ENVANTER <= '" & KRITIKSEVIYE & "' COLLATE tr_TR "
            End If
        End If
        If IADE <> Nothing Then
            If WHERE_OZELLIK.Length > 0 Then
                If IADE = FORM_ANA._IADELI Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.IADEDEN_GELEN = '" & 1 & "' COLLATE tr_TR "
                End If
                If IADE = FORM_ANA._DEGISENUN And IADE <> FORM_ANA._IADELI Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.IADEDEN_GELEN = '" & 0 & "' COLLATE tr_TR "
                End If
                If IADE = FORM_ANA._ONCEKI_IADE_IADEDEN_GELEN Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.DEGISEN_URUNMU LIKE '%" & FORM_ANA._IADELI & "%'"
                End If
                If IADE = FORM_ANA._ONCEKI_IADE_DEGISEN_URUN Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " AND SK.DEGISEN_URUNMU LIKE '%" & FORM_ANA._DEGISENUN & "%'"
                End If
            Else
                If IADE = FORM_ANA._IADELI Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.IADEDEN_GELEN = '" & 1 & "' COLLATE tr_TR "
                End If
                If IADE = FORM_ANA._DEGISENUN And IADE <> FORM_ANA._IADELI Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.IADEDEN_GELEN = '" & 0 & "' COLLATE tr_TR "
                End If
                If IADE = FORM_ANA._ONCEKI_IADE_IADEDEN_GELEN Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.DEGISEN_URUNMU LIKE '%" & FORM_ANA._IADELI & "%'"
                End If
                If IADE = FORM_ANA._ONCEKI_IADE_DEGISEN_URUN Then
                    WHERE_OZELLIK = WHERE_OZELLIK & " WHERE SK.DEGISEN_URUNMU LIKE '%" & FORM_ANA._DEGISENUN & "%'"
                End If
            End If
        End If

        If WHERE_GENERAL.Length > 0 Then
            If WHERE_STOK = Nothing Then
                QUERY_SELECT = QUERY_SELECT & WHERE_GENERAL
            Else
                QUERY_SELECT = QUERY_SELECT & WHERE_GENERAL & " AND" & WHERE_STOK.Substring(6)
            End If


        Else
            QUERY_SELECT = QUERY_SELECT & WHERE_STOK

        End If
        If WHERE_OZELLIK.Length > 0 Then
            If WHERE_GENERAL.Length > 0 Or WHERE_STOK.Length > 0 Then
                QUERY_SELECT = QUERY_SELECT & " AND" & WHERE_OZELLIK.Substring(6)
            Else
                QUERY_SELECT = QUERY_SELECT & WHERE_OZELLIK
            End If
        End If


        If WHERE_STOK = Nothing Then
            QUERY_SELECT = QUERY_SELECT & " ORDER BY GRUP.TANIMI COLLATE tr_TR ASC "
        Else
            QUERY_SELECT = QUERY_SELECT & " ORDER BY SK.START_DATE DESC"
        End If

        DR = DRIVER_SELECT(QUERY_SELECT)

        Return DR
    End Function

#End Region

End Class
End Namespace
