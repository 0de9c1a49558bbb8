' Runs a report chosen by an enum value. Assigning a RAPOR_TURU to RAPOR_DIZAYN calls the matching
' report method, and the optional DataSet goes only to the card-report methods. The getter then
' returns the last value that was assigned.
Namespace TorvoRio
Partial Public Class Class_Raporlar

    Private bf As New Class1

    ''' <summary>
    ''' Each value selects one branch in the RAPOR_DIZAYN setter. GUNSONU_RAPORU and _RAPOR have no
    ''' branch there.
    ''' </summary>
    Public Enum RAPOR_TURU
        HIZLIRAPOR
        STOK_KARTLAR_RAPORU
        STOK_HAREKET_RAPORU
        KASA_KARTLAR_RAPORU
        KASA_HAREKET_RAPORU
        CARI_KARTLAR_RAPORU
        CARI_HAREKET_RAPORU
        BANKA_BAKIYELER_RAPORU
        BANKA_HAREKETLER_RAPORU
        FATURA_HAREKET_RAPORU
        GUNSONU_RAPORU
        KAR_ZARAR_ANALIZI
        CEK_SENET_ISLEM_RAPORU
        CARI_BAKIYE_RAPORU
        STOK_ENVANTER_RAPORU
        FATURA_HAREKET_STOK_BAZLI_RAPOR
        _RAPOR
    End Enum

    ''' <summary>
    ''' Setting this property runs a report, while reading it never does.
    ''' </summary>
    Overloads Property RAPOR_DIZAYN(Optional ByVal DSR As DataSet = Nothing) As RAPOR_TURU

        Get

            Return SET_VALUE

        End Get

        Set(ByVal VALUE As RAPOR_TURU)

            ' DSR is passed only to StokKartlarRaporu, KasaKartlarRaporu and CariKartlarRaporu,
            ' and the other branches ignore it. A value with no Case runs nothing but is still
            ' stored below.
            Select Case VALUE

                Case RAPOR_TURU.HIZLIRAPOR

                    HizliRapor()

                Case RAPOR_TURU.STOK_KARTLAR_RAPORU

                    StokKartlarRaporu(DSR)

                Case RAPOR_TURU.STOK_HAREKET_RAPORU

                    StokHareketRaporu()

                Case RAPOR_TURU.STOK_ENVANTER_RAPORU

                    StokEnvanterRaporu()

                Case RAPOR_TURU.KASA_KARTLAR_RAPORU

                    KasaKartlarRaporu(DSR)

                Case RAPOR_TURU.KASA_HAREKET_RAPORU

                    KasaHareketRaporu()

                Case RAPOR_TURU.CARI_KARTLAR_RAPORU

                    CariKartlarRaporu(DSR)

                Case RAPOR_TURU.CARI_HAREKET_RAPORU

                    CariHareketRaporu()

                Case RAPOR_TURU.BANKA_BAKIYELER_RAPORU

                    BankaBakiyelerRaporu()

                Case RAPOR_TURU.BANKA_HAREKETLER_RAPORU

                    BankaHareketlerRaporu()

                Case RAPOR_TURU.FATURA_HAREKET_RAPORU

                    FaturaHareketRaporu()

                Case RAPOR_TURU.KAR_ZARAR_ANALIZI

                    KarZararAnalizi()

                Case RAPOR_TURU.CEK_SENET_ISLEM_RAPORU

                    CekSenetIslemRaporu()

                Case RAPOR_TURU.CARI_BAKIYE_RAPORU

                    CariBakiyeRaporu()

                Case RAPOR_TURU.FATURA_HAREKET_STOK_BAZLI_RAPOR

                    FaturaHareketStokBazliRapor()

            End Select

            ' This is stored after the report method returns, so if that method throws, the getter
            ' keeps the previous value.
            SET_VALUE = VALUE

        End Set

    End Property

    ''' <summary>
    ''' Until the first assignment, this holds the enum default 0, which is HIZLIRAPOR, even though
    ''' no report has run.
    ''' </summary>
    Dim SET_VALUE As RAPOR_TURU

End Class
End Namespace
