Namespace TorvoRio
''' <summary>
''' Which window opened the account picker, its detailed search and its card window, so that each knows
''' where its result goes.
''' </summary>
Module SECIM_DEGISKENLERI

    Friend Enum CARI_SEC_TIPI
        CARI_EKSTRE
        SATIS_FATURASI
        CARI_VIRMAN
        ALIS_FATURASI
        ALIS_IRSALIYESI
        SATIS_IRSALIYESI
        KASA_TAHSILAT
        KASA_ODEME
        SATIS_SIPARISI
        ALIS_SIPARISI
        SATIS_TEKLIFI
        CEK_GIRIS
        SENET_GIRIS
        BANKA_HAREKETI
        CARI_HAREKET_RAPORU
        SATIS_IADE_FATURASI
        ALIS_IADE_FATURASI
        PERAKENDE_SATIS
        CARI_MUTABAKAT
        CARI_YASLANDIRMA
        TAKSITLI_SATIS
        SERVIS_KAYDI
    End Enum

    Friend Enum DETAYLI_ARA_TIPI
        CARI_ANA
        CARI_SEC
    End Enum

    Friend Enum CARI_KART_TIPI
        CARI_ANA
        CARI_SEC
    End Enum

    Friend DETAYLI_ARA_ACAN As DETAYLI_ARA_TIPI
    Friend CARI_KART_ACAN As CARI_KART_TIPI

    ''' <summary>
    ''' The picker is modal over the window that opened it: the last visible window that takes an
    ''' account from it. None of them gives a value outside the list, which no case takes.
    ''' </summary>
    Friend ReadOnly Property CARI_SEC_ACAN As CARI_SEC_TIPI
        Get
            For SIRA As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                Dim FORM As Form = Application.OpenForms(SIRA)
                If Not FORM.Visible Then Continue For
                If TypeOf FORM Is CARI_HAREKET_EKLE Then Return CARI_SEC_TIPI.CARI_VIRMAN
                If TypeOf FORM Is KASA_HAREKET_EKLE Then Return CARI_SEC_TIPI.KASA_TAHSILAT
                If TypeOf FORM Is BANKA_HAREKET_EKLE Then Return CARI_SEC_TIPI.BANKA_HAREKETI
                If TypeOf FORM Is CEK_SENET_EKLE Then Return CARI_SEC_TIPI.CEK_GIRIS
                If TypeOf FORM Is Fatura_Ekle Then Return CARI_SEC_TIPI.SATIS_FATURASI
                If TypeOf FORM Is IRSALIYE_EKLE Then Return CARI_SEC_TIPI.SATIS_IRSALIYESI
                If TypeOf FORM Is RAPOR_CARI_HAREKETLER Then Return CARI_SEC_TIPI.CARI_HAREKET_RAPORU
            Next
            Return CType(-1, CARI_SEC_TIPI)
        End Get
    End Property
End Module
End Namespace
