Namespace TorvoRio
Partial Public Class Class_Query



    Public Function CEK_SENET_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal CEK_SENET_TURU As String, ByVal CEK_SENET_NUMARASI As String, ByVal CEK_SENET_ACIKLAMA As String, ByVal CEK_SENET_CARI_UNVANI As String, ByVal DURUMU As String) As DataSet
        Dim DS As New DataSet
        If ILK_TARIH.Length > 10 Then ILK_TARIH = Mid(ILK_TARIH, 7, 4) + "-" + Mid(ILK_TARIH, 4, 2) + "-" + Mid(ILK_TARIH, 1, 2) Else ILK_TARIH = "1900-01-01"
        If SON_TARIH.Length > 10 Then SON_TARIH = Mid(SON_TARIH, 7, 4) + "-" + Mid(SON_TARIH, 4, 2) + "-" + Mid(SON_TARIH, 1, 2) Else SON_TARIH = "3000-01-01"

        Dim VERI_SORGU_BIRLESTIR As String
        VERI_SORGU_BIRLESTIR = "SELECT *, XDURUMU as DURUMUX FROM CEK_SENET ORDER BY CEK_SENET_ID DESC "
        If ILK_TARIH.Length > 1 And SON_TARIH.Length > 1 Then
            VERI_SORGU_BIRLESTIR = UstBasligiGetirListelerden("CEK_SENET_ID,TARIH,VADE_TARIHI,ISLEM_TURU,XDURUMU,CEK_SENET_NO,HAREKET_TURU,ACIKLAMA,PB_TURU,TUTAR,XKODUX,UNVANI_GERCEK,BANKA_NAME,BANKA_SUBESI", ILK_TARIH, SON_TARIH)
        End If

        VERI_SORGU_BIRLESTIR = TabloBirlestir(VERI_SORGU_BIRLESTIR, "AND", CEK_SENET_TURU, "ISLEM_TURU")
        VERI_SORGU_BIRLESTIR = TabloBirlestir(VERI_SORGU_BIRLESTIR, "AND", CEK_SENET_NUMARASI, "CEK_SENET_NO")
        VERI_SORGU_BIRLESTIR = TabloBirlestir(VERI_SORGU_BIRLESTIR, "AND", CEK_SENET_ACIKLAMA, "ACIKLAMA")
        VERI_SORGU_BIRLESTIR = TabloBirlestir(VERI_SORGU_BIRLESTIR, "AND", DURUMU, "DURUMU")
        VERI_SORGU_BIRLESTIR = TabloBirlestir(VERI_SORGU_BIRLESTIR, "AND", CEK_SENET_CARI_UNVANI, "UNVANI_GERCEK", "0")

        VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " and XILLEM='0'"

        Select Case CEKSENET___CEK_HAREKET_SECILEN_SIRALAMA
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_YUKSEK_TUTAR
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY TUTAR DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_DUSUK_TUTAR
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY TUTAR "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_ESKI_KAYDEDILEN
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY CEK_SENET_ID "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_YENI_KAYDEDILEN
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY CEK_SENET_ID DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_CEKLER
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY VADE_TARIHI DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_SENETLER
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY VADE_TARIHI "
            Case CEK_SENET_HAREKETLER_SIRALAMA.YAKIN_VADE_TARIHI
                VERI_SORGU_BIRLESTIR = VERI_SORGU_BIRLESTIR + " ORDER BY VADE_TARIHI "
        End Select

        DS = VeriOKU2(VERI_SORGU_BIRLESTIR)
        Return DS
    End Function

    Public Function CEK_SENET_LISTESI_DETAYLI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal NUMARASI As String, ByVal TURU As String, ByVal EVRAK_NO As String, ByVal DURUMU As String, ByVal CARI_ID As String, ByVal ACIKLAMA As String) As DataSet
        Dim DS As New DataSet

        Dim sorgu0 As String = "SELECT *, XDURUMU as DURUMUX FROM CEK_SENET "
        Dim sorgu1 As String = ""
        Dim sorgu2 As String = ""
        Dim sorgu3 As String = ""

        If ILK_TARIH.Length > 10 Then ILK_TARIH = Mid(ILK_TARIH, 7, 4) + "-" + Mid(ILK_TARIH, 4, 2) + "-" + Mid(ILK_TARIH, 1, 2) Else ILK_TARIH = "1900-01-01"
        If SON_TARIH.Length > 10 Then SON_TARIH = Mid(SON_TARIH, 7, 4) + "-" + Mid(SON_TARIH, 4, 2) + "-" + Mid(SON_TARIH, 1, 2) Else SON_TARIH = "3000-01-01"

        If ILK_TARIH.Length > 1 And SON_TARIH.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = UstBasligiGetirListelerden("CEK_SENET_ID,TARIH,VADE_TARIHI,ISLEM_TURU,XDURUMU,CEK_SENET_NO,HAREKET_TURU,ACIKLAMA,PB_TURU,TUTAR,XKODUX,UNVANI_GERCEK,BANKA_NAME,BANKA_SUBESI", ILK_TARIH, SON_TARIH, "AND", sorgu1)
            Else
                sorgu1 = UstBasligiGetirListelerden("CEK_SENET_ID,TARIH,VADE_TARIHI,ISLEM_TURU,XDURUMU,CEK_SENET_NO,HAREKET_TURU,ACIKLAMA,PB_TURU,TUTAR,XKODUX,UNVANI_GERCEK,BANKA_NAME,BANKA_SUBESI", ILK_TARIH, SON_TARIH)
            End If
        End If

        If CARI_ID.Length > 2 Then
            If sorgu1.Length < 2 Then
                sorgu1 = PnlSecTekAzaltmali("CARI_ID", CARI_ID)
            Else
                sorgu1 = PnlSecTekAzaltmali2("CARI_ID", CARI_ID, "AND", sorgu1)
            End If
        End If

        If NUMARASI.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = TabloBirlestir2(sorgu1, "AND", NUMARASI, "CEK_SENET_NO")
            Else
                sorgu1 = TabloBirlestir(sorgu0, "AND", NUMARASI, "CEK_SENET_NO")
            End If
        End If

        If TURU.Length > 1 Then
            If sorgu2.Length > 1 Then
                sorgu2 = TabloBirlestir2(sorgu2, "AND", TURU, "ISLEM_TURU")
            Else
                sorgu2 = TabloBirlestir1(sorgu0, "AND", TURU, "ISLEM_TURU")
            End If
        End If

        If EVRAK_NO.Length > 1 Then
            If sorgu2.Length > 1 Then
                sorgu2 = TabloBirlestir2(sorgu2, "AND", EVRAK_NO, "ISLEM_NO")
            Else
                sorgu2 = TabloBirlestir1(sorgu0, "AND", EVRAK_NO, "ISLEM_NO")
            End If
        End If

        If DURUMU.Length > 1 Then
            If sorgu3.Length > 1 Then
                sorgu3 = TabloBirlestir2(sorgu3, "AND", DURUMU, "DURUMU")
            Else
                sorgu3 = TabloBirlestir1(sorgu0, "AND", DURUMU, "DURUMU")
            End If
        End If

        If ACIKLAMA.Length > 1 Then
            If sorgu3.Length > 1 Then
                sorgu3 = TabloBirlestir2(sorgu3, "AND", ACIKLAMA, "ACIKLAMA")
            Else
                sorgu3 = TabloBirlestir1(sorgu0, "AND", ACIKLAMA, "ACIKLAMA")
            End If
        End If


        If sorgu2.Length > 1 Then
            If sorgu1.Length < 2 Then
                sorgu1 = sorgu2
            Else
                sorgu1 = sorgu1 + " AND ( " + sorgu2 + " ) "
            End If
        End If

        If sorgu3.Length > 1 Then
            If sorgu1.Length < 2 Then
                sorgu1 = sorgu3
            Else
                sorgu1 = sorgu1 + " AND ( " + sorgu3 + " ) "
            End If
        End If

        sorgu1 = sorgu0 + " WHERE " + sorgu1
        sorgu1 = sorgu1 + " and XILLEM='0'"

        Select Case CEKSENET___CEK_HAREKET_SECILEN_SIRALAMA
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_YUKSEK_TUTAR
                sorgu1 = sorgu1 + " ORDER BY TUTAR DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_DUSUK_TUTAR
                sorgu1 = sorgu1 + " ORDER BY TUTAR "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_ESKI_KAYDEDILEN
                sorgu1 = sorgu1 + " ORDER BY CEK_SENET_ID "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_YENI_KAYDEDILEN
                sorgu1 = sorgu1 + " ORDER BY CEK_SENET_ID DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_CEKLER
                sorgu1 = sorgu1 + " ORDER BY VADE_TARIHI DESC "
            Case CEK_SENET_HAREKETLER_SIRALAMA.ONCE_SENETLER
                sorgu1 = sorgu1 + " ORDER BY VADE_TARIHI "
            Case CEK_SENET_HAREKETLER_SIRALAMA.YAKIN_VADE_TARIHI
                sorgu1 = sorgu1 + " ORDER BY VADE_TARIHI "
        End Select

        DS = VeriOKU2(sorgu1)
        Return DS
    End Function

    Public Function RAPOR_CEK_SENET_ISLEM_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal NUMARA As String, ByVal ISLEM_TURU As String, ByVal DURUMU As String, ByVal CARI_ID As String, ByVal KASA_ID As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet
        Dim sorgu0 As String = "SELECT CEK_SENET_ID,TARIH,DURUMU FROM CEK_SENET  "

        If ILK_TARIH.Length > 10 Then ILK_TARIH = Mid(ILK_TARIH, 7, 4) + "-" + Mid(ILK_TARIH, 4, 2) + "-" + Mid(ILK_TARIH, 1, 2) Else ILK_TARIH = "1900-01-01"
        If SON_TARIH.Length > 10 Then SON_TARIH = Mid(SON_TARIH, 7, 4) + "-" + Mid(SON_TARIH, 4, 2) + "-" + Mid(SON_TARIH, 1, 2) Else SON_TARIH = "3000-01-01"

        Dim DS As New DataSet
        Dim sorgu1 As String = ""
        Dim sorgu2 As String = ""
        Dim sorgu3 As String = ""

        If NUMARA.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = TabloBirlestir(sorgu0, "AND", NUMARA, "CEK_SENET_NO")
            Else
                sorgu1 = TabloBirlestir1(sorgu0, "AND", NUMARA, "CEK_SENET_NO")
            End If
        End If

        If ISLEM_TURU.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = TabloBirlestir(sorgu1, "AND", ISLEM_TURU, "ISLEM_TURU")
            Else
                sorgu1 = TabloBirlestir1(sorgu0, "AND", ISLEM_TURU, "ISLEM_TURU")
            End If
        End If

        If DURUMU.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = TabloBirlestir(sorgu1, "AND", DURUMU, "DURUMU")
            Else
                sorgu1 = TabloBirlestir1(sorgu0, "AND", DURUMU, "DURUMU")
            End If
        End If

        If CARI_ID.Length > 1 Then
            If sorgu1.Length > 1 Then
                sorgu1 = TabloBirlestirTX(sorgu1, "AND", CARI_ID, "CARI_ID")
            Else
                sorgu1 = TabloBirlestirTX1(sorgu0, "AND", CARI_ID, "CARI_ID")
            End If

        End If

        If KASA_ID.Length > 1 Then
            If sorgu2.Length > 1 Then
                sorgu2 = TabloBirlestirTX(sorgu2, "AND", KASA_ID, "KASA_ID")
            Else
                sorgu2 = TabloBirlestirTX1(sorgu0, "AND", KASA_ID, "KASA_ID")
            End If
        End If

        If BANKA_ID.Length > 1 Then
            If sorgu2.Length > 1 Then
                sorgu2 = TabloBirlestirTX(sorgu2, "AND", BANKA_ID, "BANKA_ID")
            Else
                sorgu2 = TabloBirlestirTX1(sorgu0, "AND", BANKA_ID, "BANKA_ID")
            End If
        End If

        If ACIKLAMA.Length > 1 Then
            If sorgu3.Length > 1 Then
                sorgu3 = TabloBirlestir(sorgu3, "AND", ACIKLAMA, "ACIKLAMA")
            Else
                sorgu3 = TabloBirlestir1(sorgu0, "AND", ACIKLAMA, "ACIKLAMA")
            End If
        End If

        If ISLEM_NO.Length > 1 Then
            If sorgu3.Length > 1 Then
                sorgu3 = TabloBirlestir(sorgu3, "AND", ISLEM_NO, "ISLEM_NO")
            Else
                sorgu3 = TabloBirlestir1(sorgu0, "AND", ISLEM_NO, "ISLEM_NO")
            End If
        End If


        If sorgu2.Length > 1 Then
            If sorgu1.Length < 2 Then
                sorgu1 = sorgu2
            Else
                sorgu1 = sorgu1 + " AND ( " + sorgu2 + " ) "
            End If
        End If

        If sorgu3.Length > 1 Then
            If sorgu1.Length < 2 Then
                sorgu1 = sorgu3
            Else
                sorgu1 = sorgu1 + " AND ( " + sorgu3 + " ) "
            End If
        End If

        ' TARIH is stored as dd.MM.yyyy text, so its day is compared as yyyy-MM-dd.
        Dim GUN As String = "SUBSTRING(TARIH FROM 7 FOR 4) || '-' || SUBSTRING(TARIH FROM 4 FOR 2) || '-' || SUBSTRING(TARIH FROM 1 FOR 2)"
        If sorgu1.Length < 2 Then
            sorgu1 = GUN + " BETWEEN '" + ILK_TARIH + "' AND '" + SON_TARIH + "'"
        Else
            sorgu1 = sorgu1 + " AND ( " + GUN + " BETWEEN '" + ILK_TARIH + "' AND '" + SON_TARIH + "' ) "
        End If

        If sorgu1.Length > 1 Then
            sorgu1 = Pencere_Tablo_Olustur_Tax(sorgu0 + " WHERE " + sorgu1)
        Else
            sorgu1 = PanelTumunuSec()
        End If

        DS = VeriOKU2(sorgu1)
        Return DS
    End Function
End Class
End Namespace
