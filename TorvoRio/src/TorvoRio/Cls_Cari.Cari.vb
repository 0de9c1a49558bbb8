Namespace TorvoRio
Partial Public Class Cls_Cari

    Public Sub COMBO_DOLDUR(ByVal COMBO As ComboBox, ByVal DS As DataSet, ByVal ALAN As String, ByVal TEKRARSIZ As Boolean, ByVal SIRALA As Boolean)
        TEMEL.COMBO_DOLDUR(COMBO, DS, ALAN, TEKRARSIZ, SIRALA)
    End Sub

    Public Shared Sub COMBO_CARI_DOLDUR(ByVal YARDIMCI As Class1, ByVal COMBO As ComboBox, ByVal DS As DataSet, ByVal ALAN As String, ByVal TEKRARSIZ As Boolean, ByVal SIRALA As Boolean)
        YARDIMCI.COMBO_DOLDUR(COMBO, DS, ALAN, TEKRARSIZ, SIRALA)
    End Sub

    ''' <summary>
    ''' Fills the card screen with the card CARI_ID, as CARI_KART_BILGILERI_GOSTER does.
    ''' </summary>
    Public Shared Sub SERVIS_ARAMA(ByVal CARI As Cls_Cari, ByVal CARI_ID As Long, ByVal FORMU_AC As Boolean, ByVal GECIS As Boolean)
        CARI.CARI_KART_BILGILERI_GOSTER(CARI_ID, FORMU_AC, GECIS)
    End Sub
End Class
End Namespace
