Namespace TorvoRio
Partial Public Class CARI_EKLE

    ''' <summary>
    ''' Whether the card screen saves a new card or the changes to one, and how the group window is
    ''' opened from it.
    ''' </summary>
    Friend Enum ISLEM_TIPI
        EKLE
        DUZENLE
    End Enum

    Friend Enum KAYIT_DURUMU
        YENI_KAYIT
    End Enum

    Friend KAYIT_MODU As ISLEM_TIPI
    Friend GRUP_ISLEM_TURU As ISLEM_TIPI
    ''' <summary>
    ''' The operation code of the last save, set by KAYDET.
    ''' </summary>
    Friend ISLEM_ID As Long

    ''' <summary>
    ''' Ends the card screen; with KAPAT False (the program is closing) it stays as it is.
    ''' </summary>
    Private Sub Ayarlar_Serilestir(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Hide()
    End Sub

    ''' <summary>
    ''' Empties every text box of the screen.
    ''' </summary>
    Private Sub TEMIZLE(ByVal KAP As Control)
        For Each NESNE As Control In KAP.Controls
            If TypeOf NESNE Is TextBox Then NESNE.Text = ""
            TEMIZLE(NESNE)
        Next
    End Sub

    Private Sub FORM_UZANTI(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.KeyPreview = DURUM
    End Sub

    Private Function ISLEM_ID_AL(ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID) As Long
        Return CLng(ISLEM)
    End Function

    ''' <summary>
    ''' Writes the operation to the user's operation history.
    ''' </summary>
    Private Sub ISLEM_GECMISI_EKLE(ByVal TABLO As String, ByVal KOLON As String, ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID, ByVal DURUM As KAYIT_DURUMU, ByVal KAYIT_NO As Long, ByVal ESKI As Object, ByVal YENI As String)
        ElleFen.SelectionLoader.IslemKaydet(TABLO & " " & KOLON & YENI, KULLANICI_ADI_SOYADI, ISLEM, ElleFen.SelectionLoader.ViewSerializer.designRef2, KAYIT_NO)
    End Sub
End Class
End Namespace
