Namespace TorvoRio
Partial Public Class Class_Query


#Region "BANKA KARTLARI QUERY"


    Public Function BANKA_KARTLAR_LISTESI_QUERY(ByVal BANKA_KODU As String, ByVal BANKA_ADI As String, ByVal HESAP_ADI As String) As DataSet
        Dim DS As New DataSet
        Dim StrSQL As String = ""
        Dim q_Firma_Data As String = ""
        StrSQL = StrSQL & ""

        StrSQL = StrSQL & "" & SqlMetinDegeri(BANKA_KODU) & ""
        StrSQL = StrSQL & "" & SqlMetinDegeri(BANKA_ADI) & ""
        StrSQL = StrSQL & "" & SqlMetinDegeri(HESAP_ADI) & ""

        StrSQL = StrSQL & ""
        StrSQL = StrSQL & ""
        StrSQL = StrSQL & ""

        Select Case BANKA___BANKA_KARTI_SECILEN_SIRALAMA
            Case BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_A_Z
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_Z_A
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_A_Z
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_Z_A
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_A_Z
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_Z_A
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_YUKSEK_BAKIYE
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_DUSUK_BAKIYE
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_ESKI_KAYDEDILENLER
                StrSQL = StrSQL & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_YENI_KAYDEDILENLER
                StrSQL = StrSQL & ""
        End Select

        DS = SQL_DATASET(StrSQL)
        Return DS
    End Function

    Public Function BANKA_KARTLAR_LISTESI_DETAYLI_QUERY(ByVal BANKA_KODU As String, ByVal BANKA_ADI As String, ByVal HESAP_TURU As String, ByVal HESAP_ADI As String, _
                                                        ByVal HESAP_NO As String, _
                                                        ByVal IBAN As String, ByVal FILTRE As String, _
                                                        ByVal DURUMU As String) As DataSet
        Dim DS As New DataSet

        Dim StrSQL As String = ""
        Dim q_Firma_Data As String = ""
        Dim q_Filtre As String = ""

        q_Firma_Data = q_Firma_Data & ""

        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(BANKA_KODU) & ""
        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(BANKA_ADI) & ""
        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(HESAP_TURU) & ""
        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(HESAP_ADI) & ""
        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(HESAP_NO) & ""
        q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(IBAN) & ""


        q_Firma_Data = q_Firma_Data & ""

        If FILTRE <> "" Then
            If q_Filtre <> "" Then

                q_Filtre = q_Filtre & "" & SqlMetinDegeri(FILTRE) & ""
            Else

                q_Filtre = q_Filtre & "" & SqlMetinDegeri(FILTRE) & ""
            End If
        End If

        If DURUMU <> "" Then
            If q_Filtre <> "" Then

                q_Filtre = q_Filtre & "" & SqlMetinDegeri(DURUMU) & ""
            Else

                q_Filtre = q_Filtre & "" & SqlMetinDegeri(DURUMU) & ""
            End If
        End If


        If q_Filtre <> "" Then
            If q_Firma_Data = "" Then

                q_Firma_Data = q_Firma_Data & "" & q_Filtre & ""
            Else

                q_Firma_Data = q_Firma_Data & "" & q_Filtre & ""
            End If
        End If

        q_Firma_Data = StrSQL & "" & q_Firma_Data
        q_Firma_Data = q_Firma_Data & ""

        Select Case BANKA___BANKA_KARTI_SECILEN_SIRALAMA
            Case BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_A_Z
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_Z_A
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_A_Z
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_ADI_ALFABETIK_Z_A
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_A_Z
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.HESAP_TURU_ALFABETIK_Z_A
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_YUKSEK_BAKIYE
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_KARTI_SIRALAMA.ONCE_DUSUK_BAKIYE
                q_Firma_Data = q_Firma_Data & ""

        End Select
        DS = SQL_DATASET(q_Firma_Data)
        Return DS
    End Function


#End Region

#Region "BANKA HAREKETLER QUERY"
    Public Function BANKA_HAREKETLER_LISTESI_QUERY(ByVal BANKA_ID As Int64, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, _
                                                   ByVal BANKA_HAREKET_ISLEM_NO As String, _
                                                   ByVal ISLEM_TURU As String, _
                                                   ByVal ACIKLAMA As String) As DataSet
        Dim DS As New DataSet

        If ILK_TARIH <> "" Then
            ILK_TARIH = ILK_TARIH & ""
        Else
            ILK_TARIH = ""
        End If

        If SON_TARIH <> "" Then
            SON_TARIH = SON_TARIH & ""
        Else
            SON_TARIH = ""
        End If


        Dim StrSQL As String = ""
        Dim SATIR As String = StrSQL
        Dim Sorgu As String = ""

        SATIR = SATIR & "" & BANKA_ID & "" & SqlMetinDegeri(ILK_TARIH) & "" & SqlMetinDegeri(SON_TARIH) & ""

        Sorgu = Sorgu & ""
        Sorgu = Sorgu & "" & SqlMetinDegeri(BANKA_HAREKET_ISLEM_NO) & ""
        Sorgu = Sorgu & "" & SqlMetinDegeri(ISLEM_TURU) & ""
        Sorgu = Sorgu & "" & SqlMetinDegeri(ACIKLAMA) & ""
        Sorgu = Sorgu & ""
        Sorgu = Sorgu & ""

        If Sorgu <> "" Then
            SATIR = SATIR & "" & Sorgu
        End If

        Select Case BANKA___BANKA_HAREKET_SECILEN_SIRALAMA
            Case BANKA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_A_Z
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_Z_A
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_A_Z
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_Z_A
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN_TUTAR
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN_TUTAR
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN_TUTAR
                SATIR = SATIR & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN_TUTAR
                SATIR = SATIR & ""

        End Select

        DS = SQL_DATASET(SATIR)
        Return DS
    End Function

    Public Function BANKA_HAREKETLER_LISTESI_DETAYLI_QUERY(ByVal BANKA_ID As String, ByVal ILK_TARIH As String, ByVal SON_TARIH As String, _
                                                               ByVal BANKA_HAREKET_ISLEM_NO As String, _
                                                               ByVal ISLEM_TURU As String, _
                                                               ByVal FILTRE As String, _
                                                               ByVal KASA_ID As String, _
                                                               ByVal CARI_ID As String, ByVal ACIKLAMA As String) As DataSet
        Dim DS As New DataSet

        Dim StrSQL As String = ""

        If ILK_TARIH <> "" Then
            ILK_TARIH = ILK_TARIH & ""
        Else
            ILK_TARIH = ""
        End If

        If SON_TARIH <> "" Then
            SON_TARIH = SON_TARIH & ""
        Else
            SON_TARIH = ""
        End If


        Dim q_Firma_Data As String = ""
        Dim q_Filtre As String = ""
        Dim SATIR As String = ""


        If BANKA_ID <> "" Then
            If q_Firma_Data <> "" Then

                q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(BANKA_ID)
            Else

                q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(BANKA_ID)
            End If
        End If


        If ILK_TARIH <> "" And SON_TARIH <> "" Then
            If q_Firma_Data <> "" Then
                q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(ILK_TARIH) & "" & SqlMetinDegeri(SON_TARIH) & ""

            Else
                q_Firma_Data = q_Firma_Data & "" & SqlMetinDegeri(ILK_TARIH) & "" & SqlMetinDegeri(SON_TARIH) & ""
            End If
        End If


        If BANKA_HAREKET_ISLEM_NO <> "" Then
            If q_Filtre <> "" Then
                q_Filtre = q_Filtre & "" & SqlMetinDegeri(BANKA_HAREKET_ISLEM_NO) & ""
            Else
                q_Filtre = q_Filtre & "" & SqlMetinDegeri(BANKA_HAREKET_ISLEM_NO) & ""
            End If
        End If

        If ISLEM_TURU <> "" Then
            If q_Filtre <> "" Then
                q_Filtre = q_Filtre & "" & SqlMetinDegeri(ISLEM_TURU) & ""
            Else
                q_Filtre = q_Filtre & "" & SqlMetinDegeri(ISLEM_TURU) & ""
            End If
        End If

        ' filtre ayarlamasını buraya ekleyelim.

        If FILTRE <> "" Then
            If FILTRE = "" Then

                If SATIR <> "" Then
                    SATIR = SATIR & ""
                Else
                    SATIR = SATIR & ""
                End If

            ElseIf FILTRE = "" Then
                If SATIR <> "" Then
                    SATIR = SATIR & ""
                Else
                    SATIR = SATIR & ""
                End If
            End If
        End If

        If KASA_ID <> "" Then
            If SATIR <> "" Then

                SATIR = SATIR & "" & SqlMetinDegeri(KASA_ID)

            Else
                SATIR = SATIR & "" & SqlMetinDegeri(KASA_ID)
            End If
        End If

        If CARI_ID <> "" Then
            If SATIR <> "" Then
                SATIR = SATIR & "" & SqlMetinDegeri(CARI_ID)
            Else
                SATIR = SATIR & "" & SqlMetinDegeri(CARI_ID)
            End If
        End If

        If ACIKLAMA <> "" Then
            If SATIR <> "" Then
                SATIR = SATIR & "" & SqlMetinDegeri(ACIKLAMA) & ""
            Else
                SATIR = SATIR & "" & SqlMetinDegeri(ACIKLAMA) & ""
            End If
        End If

        If q_Filtre <> "" Then
            If q_Firma_Data = "" Then
                q_Firma_Data = q_Firma_Data & "" & q_Filtre & ""
            Else
                q_Firma_Data = q_Firma_Data & "" & q_Filtre & ""
            End If
        End If

        If SATIR <> "" Then
            If q_Firma_Data = "" Then

                q_Firma_Data = q_Firma_Data & "" & SATIR & ""
            Else
                q_Firma_Data = q_Firma_Data & "" & SATIR & ""
            End If
        End If

        q_Firma_Data = StrSQL & "" & q_Firma_Data

        q_Firma_Data = q_Firma_Data & ""

        Select Case BANKA___BANKA_HAREKET_SECILEN_SIRALAMA
            Case BANKA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_A_Z
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.ISLEM_TURU_Z_A
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_A_Z
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.ACIKLAMA_Z_A
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_GIREN_TUTAR
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_GIREN_TUTAR
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_YUKSEK_CIKAN_TUTAR
                q_Firma_Data = q_Firma_Data & ""

            Case BANKA_HAREKETLER_SIRALAMA.EN_DUSUK_CIKAN_TUTAR
                q_Firma_Data = q_Firma_Data & ""

        End Select

        DS = SQL_DATASET(q_Firma_Data)
        Return DS
    End Function

#End Region

End Class
End Namespace
