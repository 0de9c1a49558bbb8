Namespace TorvoRio
Partial Public Class CARI_GOSTER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Which side of the card the screen opens on.
    ''' </summary>
    Friend Enum GORUNUM_TURLERI
        NORMAL
        HAREKETLER
    End Enum

    Friend GORUNUM As GORUNUM_TURLERI
    Friend SEKME As Byte
    Friend SECILEN_ID As Long
    Friend HAREKET_TIPI As Cls_CariHareket.Cari_Hareket_Tipi

    ''' <summary>
    ''' Escape closes the card; the closing itself has nothing left to do.
    ''' </summary>
    Private Sub FormKapaniyor(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Close()
    End Sub

    Private Function KeyAsDeger(ByVal e As KeyEventArgs) As Keys
        Return e.KeyCode
    End Function

    ''' <summary>
    ''' A generated barcode becomes the card's bonus barcode.
    ''' </summary>
    Private Sub BARKODBEDEL(ByVal BARKOD As String)
        Text_Bonus_Barkodu.Text = BARKOD
    End Sub

    ''' <summary>
    ''' The barcode saved on the card, to take back what was typed over it.
    ''' </summary>
    Private Function PictureResimGetir_Eskiurun(ByVal FORM As CARI_GOSTER) As String
        Dim DS As DataSet = ElleFen.SelectionLoader.doj.SORGU("SELECT CARI_BONUS_BARKODU FROM CARI WHERE ID = @P0", ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID)
        If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then Return FORM.Text_Bonus_Barkodu.Text
        Return CStr(DS.Tables(0).Rows(0)(0))
    End Function

    ''' <summary>
    ''' The two ways of making a bonus barcode: an EAN-13 number, or the next number after the highest
    ''' barcode already given.
    ''' </summary>
    Private NotInheritable Class BarkodSistemi
        Friend Shared Function OtomatikBarkod_Uret(ByVal FORM As CARI_GOSTER) As String
            Dim KUTU As New TextBox
            FORM.CLS_FORMLAMA.EAN13_URET(KUTU)
            Return KUTU.Text
        End Function

        Friend Shared Function SiraliBarkod_Uret(ByVal FORM As CARI_GOSTER) As String
            Dim DS As DataSet = ElleFen.SelectionLoader.doj.SORGU("SELECT MAX(CAST(CARI_BONUS_BARKODU AS BIGINT)) FROM CARI WHERE CARI_BONUS_BARKODU SIMILAR TO '[0-9]+'")
            Dim SON As Long = If(IsDBNull(DS.Tables(0).Rows(0)(0)), 0L, CLng(DS.Tables(0).Rows(0)(0)))
            Return FORM.CLS_FORMLAMA.KARAKTER_DONDUR(SON + 1, 13)
        End Function
    End Class

    Private Sub FORMFEATURESHOW(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.KeyPreview = DURUM
    End Sub

    Private Sub FORM_KAPAT(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Close()
    End Sub

    ''' <summary>
    ''' Reads the saved card back into the screen.
    ''' </summary>
    Private Sub VERILERI_LISTELE()
        Cls_Cari.SERVIS_ARAMA(CLS_CARI, ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID, False, False)
    End Sub

    Private Sub RowEnter(ByVal YARDIMCI As Class1, ByVal KUTU As TextBox, ByVal BICIM As String)
        KUTU.SelectAll()
    End Sub

    ''' <summary>
    ''' Telephone, fax and barcode boxes take digits only.
    ''' </summary>
    Private Sub REV(ByVal YARDIMCI As Class1, ByVal KUTU As TextBox, ByVal SENDER As Object, ByVal e As KeyPressEventArgs)
        YARDIMCI.SADECE_RAKAM(KUTU, SENDER, e)
    End Sub

    ''' <summary>
    ''' The number of the stored card that the change log names, 0 when it is not there.
    ''' </summary>
    Private Function KAYIT_OKU(ByVal ID As Long, ByVal TABLO As String, ByVal KOLON As String) As Long
        Dim DS As DataSet = ElleFen.SelectionLoader.doj.SORGU("SELECT " & KOLON & " FROM " & TABLO & " WHERE " & KOLON & " = @P0", ID)
        If DS.Tables(0).Rows.Count = 0 Then Return 0
        Return CLng(DS.Tables(0).Rows(0)(0))
    End Function
End Class
End Namespace
