' Opens the shared default instance of the CEK_SENET_HAREKET_EKLE form for the record held in
' ID_CEK_SENET_HAREKETLERI, in one of four variants. Each sub writes the same page code, table
' names, record ID and GUNCELLENDI into the form, then a variant-specific template title and
' CEK_SENET_DURUMLARI value, and only then calls Show. Because My.Forms hands back one default
' instance, each call overwrites whatever an earlier call set on that form.
Imports System.Data.Common
Imports ElleFen.ClassHelper
Namespace TorvoRio
Partial Public Class Cls_CekSenet
    Friend Sub YeniKayitEkraniAc()
        With My.Forms.CEK_SENET_HAREKET_EKLE
            .SAYFA_KODU = ElleFen.GroupServicePartitionSettings.SAYFA_KODU
            .TEMPLATE_ADI = "ÇEK SENET HAREKET GİRİŞİ"
            .BIRINCI_TABLO_ADI = "CEK_SENET_HAREKETLERI"
            .ARAMA_TABLO_ADI = "KASA_ADI"
            .BIRINCI_TABLO_ID = ID_CEK_SENET_HAREKETLERI
            .GUNCELLENDI = GUNCELLENDI
            ' Status ALINDI, together with the title above, is what sets this variant apart from
            ' the other three.
            .KASA_BANKA_ARAMA_KASA = ArrayBuilder.CEK_SENET_DURUMLARI.ALINDI
            ' Show comes last so the form already carries every property assigned above when it is
            ' displayed.
            .Show()
        End With
    End Sub
    Friend Sub YeniKayitEkraniAc2()
        With My.Forms.CEK_SENET_HAREKET_EKLE
            .SAYFA_KODU = ElleFen.GroupServicePartitionSettings.SAYFA_KODU
            .TEMPLATE_ADI = "ÇEK SENET SİLME SEBEBİ"
            .BIRINCI_TABLO_ADI = "CEK_SENET_HAREKETLERI"
            .ARAMA_TABLO_ADI = "KASA_ADI"
            .BIRINCI_TABLO_ID = ID_CEK_SENET_HAREKETLERI
            .GUNCELLENDI = GUNCELLENDI
            .KASA_BANKA_ARAMA_KASA = ArrayBuilder.CEK_SENET_DURUMLARI.SENET
            .Show()
        End With
    End Sub
    Friend Sub YeniKayitEkraniAc3()
        With My.Forms.CEK_SENET_HAREKET_EKLE
            .SAYFA_KODU = ElleFen.GroupServicePartitionSettings.SAYFA_KODU
            .TEMPLATE_ADI = "ÇEK SENET İPTAL SEBEBİ"
            .BIRINCI_TABLO_ADI = "CEK_SENET_HAREKETLERI"
            .ARAMA_TABLO_ADI = "KASA_ADI"
            .BIRINCI_TABLO_ID = ID_CEK_SENET_HAREKETLERI
            .GUNCELLENDI = GUNCELLENDI
            ' This sub passes KARSILIKSIZ, the fourth passes KARSILIKSIZIPTAL and the second
            ' passes SENET.
            .KASA_BANKA_ARAMA_KASA = ArrayBuilder.CEK_SENET_DURUMLARI.KARSILIKSIZ
            .Show()
        End With
    End Sub
    Friend Sub YeniKayitEkraniAc4()
        With My.Forms.CEK_SENET_HAREKET_EKLE
            .SAYFA_KODU = ElleFen.GroupServicePartitionSettings.SAYFA_KODU
            .TEMPLATE_ADI = "ÇEK SENET TAHİLSAT SIRASI İPTAL SEBEBİ"
            .BIRINCI_TABLO_ADI = "CEK_SENET_HAREKETLERI"
            .ARAMA_TABLO_ADI = "KASA_ADI"
            .BIRINCI_TABLO_ID = ID_CEK_SENET_HAREKETLERI
            .GUNCELLENDI = GUNCELLENDI
            .KASA_BANKA_ARAMA_KASA = ArrayBuilder.CEK_SENET_DURUMLARI.KARSILIKSIZIPTAL
            .Show()
        End With
    End Sub

End Class
End Namespace
