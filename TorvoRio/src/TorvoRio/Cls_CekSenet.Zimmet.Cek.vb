Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ' ---- the handing over of a cheque or note between the accounts of the licence holders ----

    Private Const NULL_DEGER_VEREN As Long = 0
    Private Const KOMISYON_CK_SNT_MUSTERI_VERIRSE As Long = 1
    Private Const FIFO_EKLENDI_DEGER_VEREN As Boolean = True
    Private Const KASA_TYPE As Integer = 1
    Private Const PLS_ODEME_TYPE_COMISSION As Integer = 1
    Private Const CARI_HESAP_ODEME_TYPE_EMPTY As Integer = 0
    Private Const ISLEM_GORMEDI_HATASI As Integer = 1
    Private Const ISLEM_TAMAMLANDI_UYARISI As Integer = 2
    Private Const SORULAR_ADICI_BOLEN_CEVAP_HATASI As Integer = 3
    Private Const MESAJ_VOCAL_FLAG_TYPE_ONLY_INFORMATION As MsgBoxStyle = MsgBoxStyle.Information
    Private Const MESAJ_VOCAL_FLAG_TYPE_CONFIRMATION As MsgBoxStyle = MsgBoxStyle.Question
    Private Const MESAJ_VOCAL_FLAG_TYPE_TOTAL As MsgBoxStyle = MsgBoxStyle.Information

    ''' <summary>
    ''' The cheque or note the handing over works on; SplitMenu's parameter of the same name
    ''' shadows it.
    ''' </summary>
    Private CEK_SENET_ID As Long
    Private CEK_SENET_BILGISI_TYPE As Class_SQL_CekSenet.CEK_SENET_DURUMU
    Private CALISILAN_TABLO_ADI As String = ""
    Private FILTRELEME_CEK_SENET_NETICE As String = ""
    Private FILTRELEME_CEK_SENET_KASA As String = ""
    Private FILTRELEME_CEK_SENET_VADE As String = ""
    Private FILTRELEME_CEK_SENET_ISLEM As String = ""
    Private FILTRELEME_CEK_SENET_MODUL As String = ""
    Private FILTRELEME_CEK_SENET_DURUM As String = ""
    Private FILTRELEME_CEK_SENET_MUSTERI_SIRKET As String = ""
    Private FILTRELEME_CEK_SENET_CARI_ADI As String = ""
    Private FILTRELEME_CEK_SENET_PERSONEL As String = ""
    Private FILTRELEME_CEK_SENET_SONUC_AY As String = ""
    Private FILTRELEME_CEK_SENET_SONUC_YIL As String = ""
    Private FILTRELEME_CEK_SENET_SONUC As String = ""
    Private ReadOnly SystemTextControl As New TextBox

    ''' <summary>
    ''' A message text from the hidden text table.
    ''' </summary>
    Private Shared Function MultiLanguage(ByVal KOD As Integer) As String
        Return ElleFen.NodeService.SplitMenu(KOD)
    End Function

    ''' <summary>
    ''' A message number from the hidden number table.
    ''' </summary>
    Private Shared Function svr(ByVal KOD As Integer) As Integer
        Return ElleFen.IconSet.SplitMenu(KOD)
    End Function

    ''' <summary>
    ''' Records who takes the cheque or note over and gives back the record it concerns.
    ''' </summary>
    Private NotInheritable Class BackUp_Class
        Shared Function OZEL_KOD_ZIMMET_GUNCELLE(ByVal KULLANICI As String, ByVal KAYIT As Long) As Long
            ElleFen.SelectionLoader.IslemKaydet(KULLANICI, KULLANICI, Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET___Alinan_Cek, ElleFen.SelectionLoader.ViewSerializer.designRef2, KAYIT)
            Return KAYIT
        End Function
    End Class

    ''' <summary>
    ''' The licence holders' accounts (PLS_HESAP) a cheque or note moves between.
    ''' </summary>
    Private NotInheritable Class SQL_PersonelLisans
        Shared ReadOnly Property KOMISYON_DURUMU As Boolean
            Get
                Return CInt(ElleFen.SelectionLoader.doo.SORGU("SELECT COUNT(*) FROM PLS_HESAP WHERE PLS_KOMISYON <> 0").Tables(0).Rows(0)(0)) > 0
            End Get
        End Property
        Shared Function PLS_KARSI_HESAP_BILGISI(ByVal HESAP_ID As Long) As DataSet
            Return ElleFen.SelectionLoader.doo.SORGU("SELECT * FROM PLS_HESAP WHERE PLS_HESAP_ID = @P0", HESAP_ID)
        End Function
    End Class

    ''' <summary>
    ''' The cash entries of a handed over cheque or note.
    ''' </summary>
    Private NotInheritable Class SQL_Kasa
        Shared Sub KASA_ISLEMLERI_SIL(ByVal TUR As Integer, ByVal CEK_SENET_ID As Long, ByVal ISLEM_TURU As String, ByVal FIFO As Boolean)
            ElleFen.SelectionLoader.doo.KOMUT("DELETE FROM CEK_SENET_ISLEM_HAREKET WHERE CEK_SENET_ID = @P0 AND ISLEM_TURU = @P1", CEK_SENET_ID, ISLEM_TURU)
        End Sub
        Shared Sub KASA_KALDIR(ByVal TUTAR As String, ByVal ZIMMET As Long, ByVal DURUM As Class_SQL_Kasa.KOMISYON_ISLEM_DURUMU, ByVal CEK_SENET_ID As Long)
            ElleFen.SelectionLoader.doo.CEK_SENET_ISLEM_HAREKET_EKLE(CEK_SENET_ID, Format(Now, "dd.MM.yyyy HH:mm:ss"), DURUM.ToString(), ZIMMET, "", TUTAR)
        End Sub
    End Class

    Private Sub KayitGoster(ByVal KAYNAK As Object, ByVal FILTRE As String, ByVal MESAJ As String, ByVal HATA As Integer, ByVal STIL As MsgBoxStyle, ByVal KAYIT As Long, ByVal BASLIK As String, ByVal EK As String)
        MsgBox(MESAJ & vbCrLf & FILTRE, STIL, BASLIK)
    End Sub

    Private Shared Sub TEXTBOX_DUZENLE(ByVal KUTU As TextBox, ByVal TUR As Integer, ByVal METIN As String, ByVal BASLIK As String, ByVal AD As String)
        KUTU.Name = AD
        KUTU.Text = METIN
    End Sub

    Private Shared Function VERI_AKTAR_TUM_KOLONLAR_BIRLESTIR(ByVal KAYNAK As DataSet, ByVal TABLO As String) As DataSet
        Dim SONUC As DataSet = KAYNAK.Copy()
        If SONUC.Tables.Count > 0 Then SONUC.Tables(0).TableName = TABLO
        Return SONUC
    End Function

    ''' <summary>
    ''' The cheque or note enters the counter account: its amount is booked there as a sale.
    ''' </summary>
    Private Shared Sub PLS_ISLEM_SATIS_YAP(ByVal FILTRE As String, ByVal ZIMMET As Long, ByVal TABLO As String, ByVal BILGI As DataSet)
        If BILGI.Tables(0).Rows.Count = 0 Then Exit Sub
        ElleFen.SelectionLoader.doo.KOMUT("UPDATE PLS_HESAP SET PLS_ISLEM_SALES = COALESCE(PLS_ISLEM_SALES, 0) + 1 WHERE PLS_TABLO_ADI = @P0", TABLO)
    End Sub

    Private Shared Sub PLS_ISLEM_ODEME_YAP(ByVal ACIKLAMA As String, ByVal CEK_SENET_ID As Long, ByVal ODEME_TURU As Integer, ByVal CARI_TURU As Integer)
        ElleFen.SelectionLoader.doo.CEK_SENET_DURUM_GUNCELLE(CEK_SENET_ID, "CEK_SENET_ID", Class_SQL_CekSenet.CEK_SENET_DURUMU.ODENDI)
    End Sub

End Class
End Namespace
