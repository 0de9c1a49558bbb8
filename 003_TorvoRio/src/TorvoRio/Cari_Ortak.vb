Namespace TorvoRio
''' <summary>
''' Messages, query pieces and helpers that the account screens use without a qualifier.
''' </summary>
Module Cari_Ortak

    Public Const YETKINIZ_YOK As String = "Bu işlem için yetkiniz yok."
    Public Const KAYIT_BULUNAMADI As String = "Kayıt bulunamadı."
    Public Const TEBRIKLER As String = "İşlem tamamlandı."
    Public Const SILME_ONAY_BILGI As String = "Seçili kayıt silinsin mi?"
    Public Const HAREKET_VAR_BILGI As String = "Bu carinin hareketleri var, silinirse hareketleri de silinir. Devam edilsin mi?"
    Public Const FATURA_VAR_BILGI As String = "Bu cariye kesilmiş fatura var, cari silinemez."

    ' Pieces that the account screens join around an id or a period: each piece ends where the caller
    ' appends the value, SQL_SON closes the quote.
    Public Const SQL_CARI_BUL As String = "SELECT * FROM CARI WHERE ID = "
    Public Const SQL_CARI_KART As String = "SELECT * FROM CARI WHERE ID = '"
    Public Const SQL_CARI_DETAY As String = "SELECT * FROM CARI WHERE ID = '"
    Public Const SQL_FATURA_KONTROL As String = "SELECT * FROM FATURA WHERE CARI_ID = '"
    Public Const SQL_HAREKET_KONTROL As String = "SELECT * FROM CARI_HAREKET WHERE CARI_ID = '"
    Public Const SQL_DONEM_KOSULU As String = "' AND DONEM = '"
    Public Const SQL_SON As String = "'"

    Public Const KOLON_ID As String = "ID"
    Public Const KOLON_HAREKET_ID As String = "CARI_ID"

    ''' <summary>
    ''' Deletes the account card whose column KOLON equals ID.
    ''' </summary>
    Public Sub KAYIT_SIL(ByVal BAG As Object, ByVal ID As Long, ByVal KOLON As String, ByVal SON_ISLEM_ID As Long)
        ElleFen.SelectionLoader.doj.CARI_KARTI_SIL(ID, KOLON, SON_ISLEM_ID)
    End Sub

    ''' <summary>
    ''' Deletes the account movements whose column KOLON equals ID.
    ''' </summary>
    Public Sub HAREKET_SIL(ByVal BAG As Object, ByVal ID As String, ByVal KOLON As String)
        ElleFen.SelectionLoader.doj.CARI_HAREKET_SIL(ID, KOLON)
    End Sub

    ''' <summary>
    ''' The account list: each given text is searched in its own column and a card that matches any of
    ''' them is listed, in the order chosen in the sort menu.
    ''' </summary>
    Public Function CARI_LISTESI_SORGULA(ByVal KODU As String, ByVal UNVANI As String, ByVal YETKILI As String, ByVal GRUP As String) As DataSet
        Dim SIRA As String
        Select Case ElleFen.SelectionLoader.dpb.CARI___CARI_KARTI_SECILEN_SIRALAMA
            Case Class_Query.CARI_KARTI_SIRALAMA.ONCE_BORCLU_CARILER, Class_Query.CARI_KARTI_SIRALAMA.EN_BORCLU_CARILER : SIRA = "BAKIYE DESC"
            Case Class_Query.CARI_KARTI_SIRALAMA.ONCE_ALACAKLI_CARILER, Class_Query.CARI_KARTI_SIRALAMA.EN_ALACAKLI_CARILER : SIRA = "BAKIYE"
            Case Class_Query.CARI_KARTI_SIRALAMA.EN_ESKI_KAYDEDILENLER, Class_Query.CARI_KARTI_SIRALAMA.EN_ESKI_KAYDEDILEN : SIRA = "ID"
            Case Class_Query.CARI_KARTI_SIRALAMA.EN_YENI_KAYDEDILENLER, Class_Query.CARI_KARTI_SIRALAMA.EN_YENI_KAYDEDILEN : SIRA = "ID DESC"
            Case Class_Query.CARI_KARTI_SIRALAMA.UNVANI_ALFABETIK_A_Z, Class_Query.CARI_KARTI_SIRALAMA.ALFABETIK_A_Z : SIRA = "UNVANI"
            Case Class_Query.CARI_KARTI_SIRALAMA.UNVANI_ALFABETIK_Z_A, Class_Query.CARI_KARTI_SIRALAMA.ALFABETIK_Z_A : SIRA = "UNVANI DESC"
            Case Class_Query.CARI_KARTI_SIRALAMA.EN_YUKSEK_BAKIYE : SIRA = "BAKIYE DESC"
            Case Class_Query.CARI_KARTI_SIRALAMA.EN_DUSUK_BAKIYE : SIRA = "BAKIYE"
            Case Else : SIRA = "KODU"
        End Select
        Return ElleFen.SelectionLoader.doj.SORGU("SELECT ID AS C_ID, KODU AS C_KODU, UNVANI AS C_UNVANI, YETKILI AS C_YETKILI, GRUP AS C_GRUP, " &
            "TELEFON AS C_TELEFON, EPOSTA AS C_EPOSTA, BAKIYE AS C_BAKIYE, " &
            "CASE WHEN BAKIYE > 0 THEN 'BORÇLU' WHEN BAKIYE < 0 THEN 'ALACAKLI' ELSE '-' END AS C_BAKIYEDURUM FROM CARI " &
            "WHERE COALESCE(KODU, '') LIKE @P0 OR COALESCE(UNVANI, '') LIKE @P1 OR COALESCE(YETKILI, '') LIKE @P2 OR COALESCE(GRUP, '') LIKE @P3 " &
            "ORDER BY " & SIRA, "%" & KODU & "%", "%" & UNVANI & "%", "%" & YETKILI & "%", "%" & GRUP & "%")
    End Function

End Module
End Namespace
