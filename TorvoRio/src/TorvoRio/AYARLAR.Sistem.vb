Namespace TorvoRio
Partial Public Class AYARLAR

    ' The pages of Class_Ayarlar, each on its own tab.
    Friend GenelBilgiler As GenelBilgiler
    Friend FaturaBasligi As FaturaBasligi
    Friend Harici As Harici
    Friend WindowsBaslangici As WindowsBaslangici
    Friend StokSeceneklerKodlar As StokSeceneklerKodlar
    Friend ParaForrmati As ParaForrmati
    Friend Yazicilar As Yazicilar
    Friend KagitAyarlari As KagitAyarlari
    Friend VeritabaniYedekleme As VeritabaniYedekleme
    Friend Express As Express

    ''' <summary>
    ''' The invoice paper choices lie on the paper page.
    ''' </summary>
    Friend ReadOnly Property FATURALAR_KAGIDI_OZELLIKLERI As KagitAyarlari
        Get
            Return KagitAyarlari
        End Get
    End Property

    ''' <summary>
    ''' The name of the tab in front, which the quick menu opens next time.
    ''' </summary>
    Friend ReadOnly Property Express_secili_sekme_adi As String
        Get
            Return TabControl1.SelectedTab.Text
        End Get
    End Property

End Class
End Namespace
