Namespace TorvoRio
Partial Public Class STOK_ISLEMYAP

    ''' <summary>
    ''' The document the movement belongs to; the opening screen sets it.
    ''' </summary>
    Public Enum ISLEM_TURU
        ALIS_FATURASI
        SATIS_FATURASI
        SIPARIS_FISI
        IRSALIYE
    End Enum

    Public ISLEM_ID As ISLEM_TURU
    ''' <summary>
    ''' 1 when the form opens for a new movement, so units, price and document number are filled.
    ''' </summary>
    Public ISLEM_MODU As Integer
    ''' <summary>
    ''' Whether closing the window hides it.
    ''' </summary>
    Public DISLEM As Boolean

    ''' <summary>
    ''' Saves the movement of the chosen card: purchases and orders come in at the unit price, sales and
    ''' dispatches go out at it, and the card's quantity moves with them. The window then closes as the
    ''' cancel button closes it.
    ''' </summary>
    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        Dim KART As DataRow = ElleFen.SelectionLoader.don.SORGU("SELECT KODU, ADI, GRUP FROM TIGER3STOK WHERE ID = @P0", SECILEN_STOK_ID).Tables(0).Rows(0)
        Dim TARIH As String = Format(DT_TARIH.Value, "dd.MM.yyyy")
        If ISLEM_ID = ISLEM_TURU.ALIS_FATURASI Or ISLEM_ID = ISLEM_TURU.SIPARIS_FISI Then
            ElleFen.SelectionLoader.don.STOK_HAREKET_KAYIT_GIRIS_EKLE(TARIH, Text_EvrakNo.Text, ISLEM_ID.ToString, Text_Aciklama.Text, Text_Miktar.Text,
                Text_BirimFiyat.Text, "0", Label_Toplam.Text, "0", "0", CInt(SECILEN_STOK_ID), KART("KODU").ToString, KART("ADI").ToString, KART("GRUP").ToString)
            ElleFen.SelectionLoader.don.STOK_KARTI_GIREN_MIKTAR_GUNCELLE(SECILEN_STOK_ID, "ID", Text_Miktar.Text, True)
        Else
            ElleFen.SelectionLoader.don.STOK_HAREKET_KAYIT_CIKIS_EKLE(TARIH, Text_EvrakNo.Text, ISLEM_ID.ToString, Text_Aciklama.Text, Text_Miktar.Text,
                Text_BirimFiyat.Text, "0", Label_Toplam.Text, "0", "0", CInt(SECILEN_STOK_ID), KART("KODU").ToString, KART("ADI").ToString, KART("GRUP").ToString)
            ElleFen.SelectionLoader.don.STOK_KARTI_CIKAN_MIKTAR_GUNCELLE(SECILEN_STOK_ID, "ID", Text_Miktar.Text, True)
        End If
        Call FORMU_TEMIZLE(Me)
        Call GENEL_KAYIT_FORMCLOSING(Me, True)
    End Sub

    ''' <summary>
    ''' The document number that follows the highest one among the stock movements.
    ''' </summary>
    Private Function EVRAK_NO_GETIR(ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID) As String
        Dim DS As DataSet = ElleFen.SorguDataSet("SELECT MAX(ISLEMNO) FROM TIGER3STOKHAREKET")
        If DS Is Nothing OrElse IsDBNull(DS.Tables(0).Rows(0).Item(0)) Then Return ISL.SONRAKI_BELGE_NO("", 1)
        Return ISL.SONRAKI_BELGE_NO(CStr(DS.Tables(0).Rows(0).Item(0)), 1)
    End Function

End Class
End Namespace
