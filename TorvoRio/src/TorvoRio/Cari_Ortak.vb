Namespace TorvoRio
''' <summary>
''' Messages, query pieces and helpers that the account screens use without a qualifier.
''' </summary>
Module Cari_Ortak

    Public Const UYARI As String = "UYARI"
    Public Const YETKINIZ_YOK As String = "Bu işlem için yetkiniz yok."
    Public Const KAYIT_BULUNAMADI As String = "Kayıt bulunamadı."
    Public Const TEBRIKLER As String = "İşlem tamamlandı."
    Public Const SILME_ONAY_BILGI As String = "Seçili kayıt silinsin mi?"
    Public Const HAREKET_VAR_BILGI As String = "Bu carinin hareketleri var, silinirse hareketleri de silinir. Devam edilsin mi?"
    Public Const FATURA_VAR_BILGI As String = "Bu cariye kesilmiş fatura var, cari silinemez."

    ' Pieces that the account screens join around an id or a period: each piece ends where the caller
    ' appends the value, SQL_SON closes the quote. An invoice belongs to the year its date holds.
    Public Const SQL_CARI_BUL As String = "SELECT * FROM CARI WHERE ID = "
    Public Const SQL_CARI_KART As String = "SELECT * FROM CARI WHERE ID = '"
    Public Const SQL_CARI_DETAY As String = "SELECT * FROM CARI WHERE ID = '"
    Public Const SQL_FATURA_KONTROL As String = "SELECT * FROM (SELECT FATURA.*, FATURA_TARIH AS DONEM FROM FATURA) WHERE CARI_ID = '"
    Public Const SQL_HAREKET_KONTROL As String = "SELECT * FROM CARI_HAREKET WHERE CARI_ID = '"
    Public Const SQL_DONEM_KOSULU As String = "' AND DONEM CONTAINING '"
    Public Const SQL_SON As String = "'"

    Public Const KOLON_ID As String = "ID"

    ''' <summary>
    ''' Set while the year-end transfer copies cards and movements into the next year.
    ''' </summary>
    Public DEVIR_DURUMU As Boolean

    ''' <summary>
    ''' The working year a card or movement is written under, and the list of years it belongs to.
    ''' </summary>
    Public ReadOnly Property DONEMSEL As String
        Get
            Return CALISMA_YILI
        End Get
    End Property

    Public ReadOnly Property DONEMLISTESI As String
        Get
            Return CALISMA_YILI
        End Get
    End Property

    ''' <summary>
    ''' A date text in the order the statements store it, year first.
    ''' </summary>
    Public Function FORMAT_NOKTA_2(ByVal TARIH As String) As String
        Return CDate(TARIH).ToString("yyyy.MM.dd")
    End Function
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
            "TRIM(CASE WHEN BAKIYE > 0 THEN 'BORÇLU' WHEN BAKIYE < 0 THEN 'ALACAKLI' ELSE '-' END) AS C_BAKIYEDURUM FROM CARI " &
            "WHERE COALESCE(KODU, '') LIKE @P0 OR COALESCE(UNVANI, '') LIKE @P1 OR COALESCE(YETKILI, '') LIKE @P2 OR COALESCE(GRUP, '') LIKE @P3 " &
            "ORDER BY " & SIRA, "%" & KODU & "%", "%" & UNVANI & "%", "%" & YETKILI & "%", "%" & GRUP & "%")
    End Function

End Module

''' <summary>
''' Queries that the card screen builds from a column, a value and a table.
''' </summary>
Module str_mdlEllefen1

    Public Function File_Access_Select_SQL(ByVal SORGU As String) As DataSet
        Return ElleFen.SelectionLoader.doj.SORGU(SORGU)
    End Function

    Public Function SQL_CREATE_SELECT(ByVal KOLON As String, ByVal DEGER As String, ByVal TABLO As String) As String
        Return "SELECT * FROM " & TABLO & " WHERE " & KOLON & " = '" & Replace(DEGER, "'", "''") & "'"
    End Function

    Public Function GET_CONTROL_EVENT(ByVal KONTROL As Object) As Object
        Return KONTROL
    End Function

End Module

''' <summary>
''' The card update and the next card code, on the account queries of Class_SQL_Cari.
''' </summary>
Module CARI_ISLEM

    Public Sub CARI_GUNCELLE(ByVal ID As Long, ByVal TABLO As String, ByVal KODU As String, ByVal UNVANI As String, ByVal YETKILI As String, ByVal GRUP As String, ByVal TELEFON As String, ByVal FAKS As String, ByVal EPOSTA As String, ByVal ADRES As String, ByVal IL As String, ByVal ILCE As String, ByVal VERGI_NO As String, ByVal VERGI_DAIRESI As String, ByVal CARI_NOT As String, ByVal DURUMU As Boolean, ByVal BONUS_BARKODU As String, ByVal BONUS_YUZDESI As String)
        ElleFen.SelectionLoader.doj.CARI_KARTI_GUNCELLE(ID, KOLON_ID, KODU, UNVANI, YETKILI, GRUP, TELEFON, FAKS, EPOSTA, ADRES, IL, ILCE, VERGI_NO, VERGI_DAIRESI, CARI_NOT, DURUMU, BONUS_BARKODU, BONUS_YUZDESI)
    End Sub

    Public Function YeniKod() As String
        Return ElleFen.SelectionLoader.doj.CARI_KODU_URET
    End Function

End Module

''' <summary>
''' Applies one saved setting of an entry screen to a window, a control, a menu item or a timer. A
''' position left at 0, 0 keeps the place the window or control opens at.
''' </summary>
Module FormIslemleri

    Public Sub KopmaMenusu(ByVal FORM As Form, ByVal X As Integer, ByVal Y As Integer)
        If X <> 0 OrElse Y <> 0 Then FORM.Location = New Point(X, Y)
    End Sub

    Public Sub KopmaMenusu(ByVal KONTROL As Control, ByVal X As Integer, ByVal Y As Integer)
        If X <> 0 OrElse Y <> 0 Then KONTROL.Location = New Point(X, Y)
    End Sub

    ''' <summary>
    ''' The close setting: set, the window closes.
    ''' </summary>
    Public Sub KopmaMenusu(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Close()
    End Sub

    Public Sub KopmaMenusu(ByVal OGE As ToolStripItem, ByVal GORUNUR As Boolean)
        OGE.Visible = GORUNUR
    End Sub

    Public Sub KopmaMenusu(ByVal OGE As ToolStripItem, ByVal METIN As String)
        If METIN <> "" Then OGE.Text = METIN
    End Sub

    Public Sub KopmaMenusu(ByVal ZAMANLAYICI As Timer, ByVal ACIK As Boolean)
        ZAMANLAYICI.Enabled = ACIK
    End Sub

    ''' <summary>
    ''' The analysis kind the stock lists are read by is marked on its menu item.
    ''' </summary>
    Public Sub KopmaMenusu(ByVal OGE As ToolStripMenuItem, ByVal TUR As Cls_StokKarti_Analiz_Sinif.Analiz_Turleri)
        OGE.Checked = True
    End Sub

    ''' <summary>
    ''' The menu settings stored under ANAHTAR, when they are kept in the database.
    ''' </summary>
    Public Function SecilenAyar(ByVal ANAHTAR As String) As DataSet
        Return ElleFen.SelectionLoader.doj.SORGU("SELECT * FROM FORM_AYARLARI WHERE ANAHTAR = @P0", ANAHTAR)
    End Function

End Module

''' <summary>
''' Moves the control of an open window that has the given name.
''' </summary>
Module DosyaIslemleri

    Public Sub KopmaMenusu(ByVal AD As String, ByVal X As Integer, ByVal Y As Integer)
        If AD = "" OrElse (X = 0 AndAlso Y = 0) Then Exit Sub
        For Each PENCERE As Form In Application.OpenForms
            For Each KONTROL As Control In PENCERE.Controls.Find(AD, True)
                KONTROL.Location = New Point(X, Y)
            Next
        Next
    End Sub

End Module

''' <summary>
''' The stock analysis kind and the database kind the entry screens read their settings by.
''' </summary>
Module ClsNesneler

    Public analizturu As Cls_StokKarti_Analiz_Sinif.Analiz_Turleri
    Public mikrosoft As Integer

End Module

''' <summary>
''' The kind of user the program was sold to, from the licence it holds (LAZIM, as LISANSLAMA shows it):
''' Ayar_Bir for the standard licence, Ayar_iki for the professional one, 0 without a licence.
''' The other settings of the entry screens follow.
''' </summary>
Module SayfaAcilisi

    Public Const Ayar_Bir As Integer = 1
    Public Const Ayar_iki As Integer = 2
    ''' <summary>
    ''' The text an account picker shows while nothing is chosen.
    ''' </summary>
    Public Const Ayar_Dort As String = ""
    ''' <summary>
    ''' Automatic document numbering: on when it equals Ayar_Bir.
    ''' </summary>
    Public Const Ayar_On As Integer = 0
    ''' <summary>
    ''' The length of a document number.
    ''' </summary>
    Public Const Ayar_Altı As Integer = 6

    Public ReadOnly Property KullaniciGrubu As Integer
        Get
            If LAZIM = TETIK.queryList Then Return Ayar_iki
            If LAZIM = TETIK.firstCaption Then Return Ayar_Bir
            Return 0
        End Get
    End Property

End Module

Public Class Cls_StokKarti_Analiz_Sinif
    Public Enum Analiz_Turleri
        StokKodu
        StokAdi
    End Enum
End Class

Public Class Cls_PersonelIslemleri
    Public Enum PerKasaIslem
        Kayit_Ekleme
    End Enum
End Class

End Namespace
