Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
''' <summary>
''' The signed-in user's rights, one flag per right, named as the check boxes of
''' KULLANICI_HESAPLARI. A flag stays False until YETKILERI_YUKLE finds it set for the user.
''' </summary>
Public Class Class_KullaniciYetki
    Public STOK_EKRANI As Boolean
    Public CARI_EKRANI As Boolean
    Public KASA_EKRANI As Boolean
    Public BANKA_EKRANI As Boolean
    Public CEK_SENET_EKRANI As Boolean
    Public FATURA_EKRANI As Boolean
    Public FATURA_ISLEM As Boolean
    Public IRSALIYE_EKRANI As Boolean
    Public RAPOR_GORME As Boolean
    Public GIDERLER_EKRANI As Boolean
    Public GIDERLER_ISLEM As Boolean
    Public KASA_HAREKET_SILME As Boolean

    ' The account rights of the Cari page.
    Public CARI_GORME As Boolean
    Public CARI_ISLEM As Boolean
    Public CARI_EKLEME As Boolean
    Public CARI_SILME As Boolean
    Public CARI_KARTLARI_YAZDIR As Boolean
    Public CARI_HAREKETLERI_YAZDIR As Boolean
    Public CARI_TANIMLAR As Boolean

    ' The expense rights of the Giderler page.
    Public GIDERLER_LISTESI_YAZDIR As Boolean
    Public GIDERLER_GORME As Boolean
    Public GIDERLER_SILME As Boolean
    Public GIDERLER_EKLEME As Boolean

    ' The report windows: print a list, open the record of a row, delete the record of a row.
    Public RAPOR_YAZDIR As Boolean
    Public RAPOR_KAYIT_ACMA As Boolean
    Public RAPOR_KAYIT_SILME As Boolean

    ' Making a card the default one in the settings window (AYARLAR).
    Public CARI_VARSAYILAN_YAPMA As Boolean
    Public BANKA_VARSAYILAN_YAPMA As Boolean
    Public KASA_VARSAYILAN_YAPMA As Boolean

    ''' <summary>
    ''' Reads the user's row of KULLANICILAR and sets every flag whose name is one of its columns.
    ''' </summary>
    Public Sub YETKILERI_YUKLE(ByVal KULLANICI As Long)
        Dim KOMUT As New FbCommand("SELECT * FROM KULLANICILAR WHERE ID = @ID", ElleFen.Baglanti.SqlCon)
        KOMUT.Parameters.AddWithValue("@ID", KULLANICI)
        Dim TABLO As New DataTable
        Dim ADAPTOR As New FbDataAdapter(KOMUT)
        ADAPTOR.Fill(TABLO)
        If TABLO.Rows.Count = 0 Then Exit Sub
        For Each ALAN As Reflection.FieldInfo In Me.GetType().GetFields()
            If TABLO.Columns.Contains(ALAN.Name) AndAlso Not IsDBNull(TABLO.Rows(0)(ALAN.Name)) Then
                ALAN.SetValue(Me, CInt(TABLO.Rows(0)(ALAN.Name)) <> 0)
            End If
        Next
    End Sub
End Class
End Namespace
