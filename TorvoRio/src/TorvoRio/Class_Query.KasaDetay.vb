Namespace TorvoRio
Partial Public Class Class_Query
#Region "Kasa Query Ayarları"
    Public Function KASA_HAREKETLER_DETAYLI_QUERY(ByVal KASA_ID As String, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal KASA_HAREKET_ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal FILTRE As String, ByVal CARI_ID As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String) As DataSet
        Dim CalismaSeti As New DataSet
        Dim SorguTxt As String = "SELECT * FROM KASA_HAREKETLERI WHERE ISLEM_ID IN"
        Dim KasaHareketSorgu = Class_Constants.KASA_HAREKETLERI_DETAYLI
        Dim IslemNoFiltre As String = ""
        Dim IslemTipiFiltre As String = ""
        Dim KasaIDFiltre As String = ""
        Dim BankaIDFiltre As String = ""
        Dim TarihFiltre As String = ""
        Dim KasaCariIDFiltre As String = ""


        If Len(ILK_TARIH) <> NULL_DEGER Then
            ILK_TARIH = (Class_Basic.Tarih_Duzelt(ILK_TARIH, KONTROL_FORMATI_ARTI))
        Else
            ILK_TARIH = FB_FORMATLI_DATETIME_F
        End If
        If Len(SON_TARIH) <> NULL_DEGER Then
            SON_TARIH = (Class_Basic.Tarih_Duzelt(SON_TARIH, KONTROL_FORMATI_ARTI))
        Else
            SON_TARIH = FB_FORMATLI_DATETIME_L
        End If
        If Len(KASA_ID) <> NULL_DEGER Then
            If Len(TarihFiltre) > NULL_DEGER Then
                TarihFiltre = AND_KOMUTU(TarihFiltre, String.Concat("KASA_ID", ESITTIR_KOMUTU, CStr(KASA_ID)))
            Else
                TarihFiltre = WHERE_KOMUTU(TarihFiltre, "KASA_ID", ESITTIR_KOMUTU, CStr(KASA_ID))
            End If
        End If

        If Len(ILK_TARIH) <> NULL_DEGER And Len(SON_TARIH) <> NULL_DEGER Then

            If Len(TarihFiltre) > NULL_DEGER Then
                Dim DegerListesi(5) As String
                DegerListesi(0) = (TarihFiltre)
                DegerListesi(1) = "KAYIT_TARIHI"
                DegerListesi(2) = BETWEEN_KOMUTU
                DegerListesi(3) = ILK_TARIH
                DegerListesi(4) = VE_KOMUTU
                DegerListesi(5) = SON_TARIH
                TarihFiltre = AND_KOMUTU(DegerListesi)
            Else
                Dim DegerListesi(5) As String
                DegerListesi(0) = (TarihFiltre)
                DegerListesi(1) = "TARIH"
                DegerListesi(2) = BETWEEN_KOMUTU
                DegerListesi(3) = ILK_TARIH
                DegerListesi(4) = VE_KOMUTU
                DegerListesi(5) = SON_TARIH
                TarihFiltre = WHERE_KOMUTU(DegerListesi)
            End If
        End If

        If Len(KASA_HAREKET_ISLEM_NO) <> NULL_DEGER Then
            If Len(IslemNoFiltre) > NULL_DEGER Then
                IslemNoFiltre = AND_KOMUTU(IslemNoFiltre, BUYUK_ESITTIR_KOMUTU, KASA_HAREKET_ISLEM_NO)
            Else
                IslemNoFiltre = WHERE_KOMUTU(IslemNoFiltre, "KASA_HAREKETI_NO", BUYUK_ESITTIR_KOMUTU, KASA_HAREKET_ISLEM_NO)
            End If

        End If


        If Len(ISLEM_TURU) <> NULL_DEGER Then
            If Len(IslemTipiFiltre) > NULL_DEGER Then
                IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, BUYUK_ESITTIR_KOMUTU, ISLEM_TURU)
            Else
                IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU", BUYUK_ESITTIR_KOMUTU, ISLEM_TURU)
            End If

        End If

        If Len(FILTRE) <> NULL_DEGER Then
            If FILTRE = DEVREDEN_BAKIYE Then
                If Len(IslemTipiFiltre) > NULL_DEGER Then
                    IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, "ISLEM_TURU LIKE 'DEVREDEN_BAKIYE%'")
                Else
                    IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU LIKE 'DEVREDEN_BAKIYE%'")
                End If
            ElseIf FILTRE = DETAYLI Then
                If Len(IslemTipiFiltre) > NULL_DEGER Then
                    IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, "ISLEM_TURU NOT LIKE 'DEVREDEN_BAKIYE%'")
                Else
                    IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU NOT LIKE 'DEVREDEN_BAKIYE%'")
                End If
                'diğer tüm işlemler satırından gelir
            End If


        End If


        If Len(CARI_ID) <> NULL_DEGER Then
            If Len(KasaCariIDFiltre) > NULL_DEGER Then
                KasaCariIDFiltre = AND_KOMUTU(KasaCariIDFiltre, ESITTIR_KOMUTU, CARI_ID)
            Else
                KasaCariIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre, "CARI_ID", ESITTIR_KOMUTU, CARI_ID)
            End If

        End If

        If Len(BANKA_ID) <> NULL_DEGER Then
            If Len(KasaCariIDFiltre) > NULL_DEGER Then
                KasaCariIDFiltre = AND_KOMUTU(KasaCariIDFiltre, String.Concat("BANKA_ID", ESITTIR_KOMUTU, BANKA_ID))
            Else
                KasaCariIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre, "BANKA_ID", ESITTIR_KOMUTU, BANKA_ID)
            End If

        End If


        If Len(ACIKLAMA) <> NULL_DEGER Then
            If Len(BankaIDFiltre) > NULL_DEGER Then
                BankaIDFiltre = AND_KOMUTU(BankaIDFiltre, BUYUK_ESITTIR_KOMUTU, ACIKLAMA)
            Else
                BankaIDFiltre = WHERE_KOMUTU(BankaIDFiltre, "ACIKLAMA", BUYUK_ESITTIR_KOMUTU, ACIKLAMA)
            End If

        End If


        If Len(KasaCariIDFiltre) > NULL_DEGER Then

            If KasaCariIDFiltre = KASAYA_ATILANLAR Then
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, NerdenNereye(DEFAULT_WHERE, KASA_ISLEM, KasayaGiris))
                Else
                    KasaIDFiltre = WHERE_KOMUTU(NULL_DEGER, 0, 0, NerdenNereye(DEFAULT_WHERE, KASA_ISLEM, KasayaGiris))
                End If
            ElseIf KasaCariIDFiltre = KASADAN_CIKANLAR Then
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, NerdenNereye(DEFAULT_WHERE, KasayaGiris, KASA_ISLEM))
                Else
                    KasaIDFiltre = WHERE_KOMUTU(NULL_DEGER, 0, 0, NerdenNereye(DEFAULT_WHERE, KasayaGiris, KASA_ISLEM))
                End If

            Else
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, KasaCariIDFiltre)
                Else
                    KasaIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre)
                End If

            End If

        End If

        If Len(BankaIDFiltre) > NULL_DEGER Then
            If Len(KasaIDFiltre) > NULL_DEGER Then
                KasaIDFiltre = AND_KOMUTU(KasaIDFiltre, BankaIDFiltre)
            Else
                KasaIDFiltre = WHERE_KOMUTU(BankaIDFiltre)
            End If

        End If


        If Len(KasaIDFiltre) > NULL_DEGER Then
            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(KasaIDFiltre)
            Else
                KasaHareketSorgu = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    KasaHareketSorgu = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + KasaIDFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then

                        Dim StrGrpStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))

                        Dim KasaHareketGrpFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""

                        KasaHareketGrpFilter = KasaHareketSorgu.Substring(StrGrpStart - 1, Len(KasaHareketSorgu) - (StrGrpStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrGrpStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + KasaIDFiltre + KasaHareketGrpFilter


                    End If


                End If


            End If

        End If


        If Len(TarihFiltre) > NULL_DEGER Then

            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(TarihFiltre)
            Else
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + TarihFiltre + AND_KOMUTU() + KasaHareketSufFilter

                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then

                        Dim StrCariIDStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))

                        Dim KasaHareketCariIDFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""

                        KasaHareketCariIDFilter = KasaHareketSorgu.Substring(StrCariIDStart - 1, Len(KasaHareketSorgu) - (StrCariIDStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrCariIDStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + TarihFiltre + KasaHareketCariIDFilter

                    End If

                End If

            End If

        End If

        If Len(IslemNoFiltre) > NULL_DEGER Then
            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(IslemNoFiltre)
            Else
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + IslemNoFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then
                        Dim StrCariIDStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))
                        Dim KasaHareketCariIDFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""
                        KasaHareketCariIDFilter = KasaHareketSorgu.Substring(StrCariIDStart - 1, Len(KasaHareketSorgu) - (StrCariIDStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrCariIDStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + IslemNoFiltre + KasaHareketCariIDFilter

                    End If

                End If

            End If

        End If

        If Len(IslemTipiFiltre) > NULL_DEGER Then
            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(IslemTipiFiltre)
            Else
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + IslemTipiFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then
                        Dim StrCariIDStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))
                        Dim KasaHareketCariIDFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""
                        KasaHareketCariIDFilter = KasaHareketSorgu.Substring(StrCariIDStart - 1, Len(KasaHareketSorgu) - (StrCariIDStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrCariIDStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + IslemTipiFiltre + KasaHareketCariIDFilter

                    End If

                End If

            End If

        End If

        SorguTxt = SorguTxt + StrConv(AcKapa(KasaHareketSorgu), VbStrConv.Uppercase) + GROUP_BY

        Select Case KASA___KASA_HAREKET_SECILEN_SIRALAMA
            Case KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_A_Z
                SorguTxt = SorguTxt + "ORDER BY ACIKLAMA ASC"
            Case KASA_HAREKETLER_SIRALAMA.ACIKLAMA_ALFABETIK_Z_A
                SorguTxt = SorguTxt + "ORDER BY ACIKLAMA DESC"
            Case KASA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN
                SorguTxt = SorguTxt + "ORDER BY COALESCE (dbo.APP_UNICODE(TUTAR),0) ASC"
            Case KASA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN
                SorguTxt = SorguTxt + "ORDER BY COALESCE (dbo.APP_UNICODE(TUTAR),0) ASC"
            Case KASA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                SorguTxt = SorguTxt + "ORDER BY KAYIT_TARIHI ASC"
            Case KASA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                SorguTxt = SorguTxt + "ORDER BY KAYIT_TARIHI DESC"
            Case KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN
                SorguTxt = SorguTxt + "ORDER BY COALESCE (dbo.APP_UNICODE(TUTAR),0) DESC"
            Case KASA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN
                SorguTxt = SorguTxt + "ORDER BY COALESCE (dbo.APP_UNICODE(TUTAR),0) DESC"
            Case KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_A_Z
                SorguTxt = SorguTxt + "ORDER BY ISLEM_TURU ASC"
            Case KASA_HAREKETLER_SIRALAMA.ISLEMTURU_ALFABETIK_Z_A
                SorguTxt = SorguTxt + "ORDER BY ISLEM_TURU DESC"
        End Select

        CalismaSeti = Class_Basic.Run_Query(SorguTxt)

        Return CalismaSeti
    End Function

    Public Function RAPOR_KASA_HAREKETLER_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal KASA_ID As String, ByVal FILTRE As String, ByVal ISLEM_TURU As String, ByVal CARI_ID As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet
        Dim DonduruSorgu As String = "SELECT * FROM KASA_HAREKETLERI WHERE ISLEM_ID IN"

        KASAHAREKETTARIHDONDUR(ILK_TARIH, SON_TARIH)
        Dim CalismaSeti As New DataSet
        Dim KasaHareketSorgu As String = Class_Constants.KASA_HAREKETLERI
        Dim IslemNoFiltre As String = ""
        Dim IslemTipiFiltre As String = ""
        Dim KasaIDFiltre As String = ""
        Dim KasaCariIDFiltre As String = ""
        Dim BankaIDFiltre As String = ""
        Dim TarihFiltre As String = ""

        If Len(KASA_ID) > NULL_DEGER Then
            If Len(TarihFiltre) > NULL_DEGER Then
                TarihFiltre = AND_KOMUTU(TarihFiltre, String.Concat("KASA_ID", ESITTIR_KOMUTU, CStr(KASA_ID)))
            Else
                TarihFiltre = WHERE_KOMUTU(TarihFiltre, "KASA_ID", ESITTIR_KOMUTU, CStr(KASA_ID))
            End If
        End If
        If Len(FILTRE) <> NULL_DEGER Then
            If FILTRE = DEVREDEN_BAKIYE Then
                If Len(IslemTipiFiltre) > NULL_DEGER Then
                    IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, "ISLEM_TURU LIKE 'DEVREDEN_BAKIYE%'")
                Else
                    IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU LIKE 'DEVREDEN_BAKIYE%'")
                End If
            ElseIf FILTRE = DETAYLI Then
                If Len(IslemTipiFiltre) > NULL_DEGER Then
                    IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, "ISLEM_TURU NOT LIKE 'DEVREDEN_BAKIYE%'")
                Else
                    IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU NOT LIKE 'DEVREDEN_BAKIYE%'")
                End If
                'diğer tüm işlemler satırından gelir
            End If


        End If
        If Len(ISLEM_TURU) <> NULL_DEGER Then
            If Len(IslemTipiFiltre) > NULL_DEGER Then
                IslemTipiFiltre = AND_KOMUTU(IslemTipiFiltre, BUYUK_ESITTIR_KOMUTU, ISLEM_TURU)
            Else
                IslemTipiFiltre = WHERE_KOMUTU(IslemTipiFiltre, "ISLEM_TURU", BUYUK_ESITTIR_KOMUTU, ISLEM_TURU)
            End If

        End If

        If Len(CARI_ID) <> NULL_DEGER Then
            If Len(KasaCariIDFiltre) > NULL_DEGER Then
                KasaCariIDFiltre = AND_KOMUTU(KasaCariIDFiltre, ESITTIR_KOMUTU, CARI_ID)
            Else
                KasaCariIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre, "CARI_ID", ESITTIR_KOMUTU, CARI_ID)
            End If

        End If

        If Len(BANKA_ID) <> NULL_DEGER Then
            If Len(KasaCariIDFiltre) > NULL_DEGER Then
                KasaCariIDFiltre = AND_KOMUTU(KasaCariIDFiltre, String.Concat("BANKA_ID", ESITTIR_KOMUTU, BANKA_ID))
            Else
                KasaCariIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre, "BANKA_ID", ESITTIR_KOMUTU, BANKA_ID)
            End If

        End If


        If Len(ACIKLAMA) <> NULL_DEGER Then
            If Len(BankaIDFiltre) > NULL_DEGER Then
                BankaIDFiltre = AND_KOMUTU(BankaIDFiltre, BUYUK_ESITTIR_KOMUTU, ACIKLAMA)
            Else
                BankaIDFiltre = WHERE_KOMUTU(BankaIDFiltre, "ACIKLAMA", BUYUK_ESITTIR_KOMUTU, ACIKLAMA)
            End If

        End If
        If Len(ISLEM_NO) <> NULL_DEGER Then
            If Len(IslemNoFiltre) > NULL_DEGER Then
                IslemNoFiltre = AND_KOMUTU(IslemNoFiltre, BUYUK_ESITTIR_KOMUTU, ISLEM_NO)
            Else
                IslemNoFiltre = WHERE_KOMUTU(IslemNoFiltre, "KASA_HAREKETI_NO", BUYUK_ESITTIR_KOMUTU, ISLEM_NO)
            End If

        End If

        If Len(KasaCariIDFiltre) > NULL_DEGER Then

            If KasaCariIDFiltre = KASAYA_ATILANLAR Then
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, NerdenNereye(DEFAULT_WHERE, KASA_ISLEM, KasayaGiris))
                Else
                    KasaIDFiltre = WHERE_KOMUTU(NULL_DEGER, 0, 0, NerdenNereye(DEFAULT_WHERE, KASA_ISLEM, KasayaGiris))
                End If
            ElseIf KasaCariIDFiltre = KASADAN_CIKANLAR Then
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, NerdenNereye(DEFAULT_WHERE, KasayaGiris, KASA_ISLEM))
                Else
                    KasaIDFiltre = WHERE_KOMUTU(NULL_DEGER, 0, 0, NerdenNereye(DEFAULT_WHERE, KasayaGiris, KASA_ISLEM))
                End If

            Else
                If Len(KasaIDFiltre) > NULL_DEGER Then
                    KasaIDFiltre = UNION_KOMUTU(KasaIDFiltre, DEFAULT_POSTGRESQL_DATABASE, Class_Constants.KASA_HAREKETLERI_DETAYLI, KasaCariIDFiltre)
                Else
                    KasaIDFiltre = WHERE_KOMUTU(KasaCariIDFiltre)
                End If

            End If

        End If

        If Len(BankaIDFiltre) > NULL_DEGER Then
            If Len(KasaIDFiltre) > NULL_DEGER Then
                KasaIDFiltre = AND_KOMUTU(KasaIDFiltre, BankaIDFiltre)
            Else
                KasaIDFiltre = WHERE_KOMUTU(BankaIDFiltre)
            End If

        End If


        If Len(TarihFiltre) > NULL_DEGER Then
            KasaHareketSorgu = AND_KOMUTU(KasaHareketSorgu, DEGER_BOSLUK, AcKapa(TarihFiltre))
        End If
        If Len(KasaIDFiltre) > NULL_DEGER Then


            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(KasaIDFiltre)
            Else
                KasaHareketSorgu = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    KasaHareketSorgu = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + KasaIDFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then

                        Dim StrGrpStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))

                        Dim KasaHareketGrpFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""

                        KasaHareketGrpFilter = KasaHareketSorgu.Substring(StrGrpStart - 1, Len(KasaHareketSorgu) - (StrGrpStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrGrpStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + KasaIDFiltre + KasaHareketGrpFilter


                    End If


                End If


            End If

        End If

        If Len(IslemNoFiltre) > NULL_DEGER Then
            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(IslemNoFiltre)
            Else
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + IslemNoFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then
                        Dim StrCariIDStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))
                        Dim KasaHareketCariIDFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""
                        KasaHareketCariIDFilter = KasaHareketSorgu.Substring(StrCariIDStart - 1, Len(KasaHareketSorgu) - (StrCariIDStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrCariIDStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + IslemNoFiltre + KasaHareketCariIDFilter

                    End If

                End If

            End If

        End If

        If Len(IslemTipiFiltre) > NULL_DEGER Then
            If Len(KasaHareketSorgu) = NULL_DEGER Then
                KasaHareketSorgu = WHERE_KOMUTU(IslemTipiFiltre)
            Else
                If KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase)) > NULL_DEGER Then
                    Dim ORG_SORGU_WHERE As String = StrConv(KasaHareketSorgu, VbStrConv.Lowercase)
                    Dim StrWhereStart As Integer = KasaHareketSorgu.IndexOf(StrConv(DEFAULT_POSTGRESQL_WHERE, VbStrConv.Lowercase))
                    Dim KasaHareketPreFilter As String = ""
                    Dim KasaHareketSufFilter As String = ""

                    KasaHareketPreFilter = ORG_SORGU_WHERE.Substring(NULL_DEGER, StrWhereStart)
                    KasaHareketPreFilter = KasaHareketPreFilter + DEFAULT_POSTGRESQL_WHERE
                    KasaHareketSorgu = ORG_SORGU_WHERE.Substring(StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE), Len(KasaHareketSorgu) - (StrWhereStart + Len(DEFAULT_POSTGRESQL_WHERE)))
                    KasaHareketSufFilter = KasaHareketSorgu
                    KasaHareketSorgu = KasaHareketPreFilter + IslemTipiFiltre + AND_KOMUTU() + KasaHareketSufFilter
                Else
                    If KasaHareketSorgu.IndexOf("group by") > NULL_DEGER Then
                        Dim StrCariIDStart As Integer = KasaHareketSorgu.IndexOf(StrConv("group by", VbStrConv.Lowercase))
                        Dim KasaHareketCariIDFilter As String = ""
                        Dim KasaHareketSufFilter As String = ""
                        KasaHareketCariIDFilter = KasaHareketSorgu.Substring(StrCariIDStart - 1, Len(KasaHareketSorgu) - (StrCariIDStart - 1))
                        KasaHareketSufFilter = KasaHareketSorgu.Substring(NULL_DEGER, StrCariIDStart - 1)
                        KasaHareketSorgu = KasaHareketSufFilter + WHERE_KOMUTU() + IslemTipiFiltre + KasaHareketCariIDFilter
                    End If

                End If

            End If

        End If

        If FILTRE = DEVREDEN_BAKIYE Then
            KasaHareketSorgu = KasaHareketSorgu + " ORDER BY KAYIT_TARIHI DESC"
        Else
            KasaHareketSorgu = KasaHareketSorgu + " ORDER BY KASA_HAREKETI_NO DESC"
        End If


        CalismaSeti = Class_Basic.Run_Query(KasaHareketSorgu)

        Return CalismaSeti
    End Function


#End Region

#Region "Cari Query Ayarları"

    ''' <summary>
    ''' Selected cari kart sıralama'ya göre cari kart listesi getirir.
    ''' </summary>
    Public Function CARI_KARTLAR_LISTESI_QUERY(ByVal CARI_KODU As String, ByVal CARI_UNVANI As String, ByVal CARI_YETKILI As String, ByVal CARI_GRUP As String) As DataSet
        Dim CalismaSeti As New DataSet
        Dim CariKartQuery As String = Class_Constants.CARI_KARTLARI_BIGINNING

        Dim GenelBakiyeKodu As String = ""
        CariKartQuery = CariKartQuery & "("

        CariKartQuery = CariKartQuery & "CARI_KODLARI" & LIKE_KOMUTU & SqlMetinDegeri(CARI_KODU) & YUZDE & VeyaKomutByte
        CariKartQuery = CariKartQuery & "CARI_UNVANI" & LIKE_KOMUTU & SqlMetinDegeri(CARI_UNVANI) & YUZDE & VeyaKomutByte
        CariKartQuery = CariKartQuery & "CARI_YETKILI" & LIKE_KOMUTU & SqlMetinDegeri(CARI_YETKILI) & YUZDE & VeyaKomutByte
        CariKartQuery = CariKartQuery & "CARI_GRUP_ADI" & LIKE_KOMUTU & SqlMetinDegeri(CARI_GRUP) & YUZDE
        CariKartQuery = CariKartQuery & ")"

        CariKartQuery = CariKartQuery + CARI_KARTLARI_BIGINNING_WHERE_FILTER
        CariKartQuery = CariKartQuery + CARI_KARTLARI_GRUP_BY
        Select Case CARI___CARI_KARTI_SECILEN_SIRALAMA
            Case CARI_KARTI_SIRALAMA.ONCE_BORCLU_CARILER
                CariKartQuery = CariKartQuery + CARI_KARTI_BORCLU_CARILER_ORDER_BY
            Case CARI_KARTI_SIRALAMA.ONCE_ALACAKLI_CARILER
                CariKartQuery = CariKartQuery + CARI_KARTI_ALACAKLI_CARILER_ORDER_BY
            Case CARI_KARTI_SIRALAMA.EN_ESKI_KAYDEDILENLER
                CariKartQuery = CariKartQuery + CARI_KARTI_KAYIT_TARIH_ORDER_BY_ASC
            Case CARI_KARTI_SIRALAMA.EN_YENI_KAYDEDILENLER
                CariKartQuery = CariKartQuery + CARI_KARTI_KAYIT_TARIH_ORDER_BY_DESC
            Case CARI_KARTI_SIRALAMA.UNVANI_ALFABETIK_A_Z
                CariKartQuery = CariKartQuery + CARI_KARTI_UNVAN_ORDER_BY
            Case CARI_KARTI_SIRALAMA.UNVANI_ALFABETIK_Z_A
                CariKartQuery = CariKartQuery + CARI_KARTI_UNVAN_ORDER_BY_DESC
        End Select


        CalismaSeti = Class_Basic.Run_Query((CariKartQuery))
        Return CalismaSeti
    End Function

    Private Shared Function SqlMetinDegeri(ByVal Deger As String) As String
        If Deger Is Nothing Then
            Return ""
        End If
        Return Deger.Replace("'", "''")
    End Function

#End Region

End Class
End Namespace
