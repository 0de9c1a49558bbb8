Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
''' <summary>
''' State shared by the bank windows and the bank account search.
''' </summary>
Public Module MODULEBANKA

    ''' <summary>
    ''' The ID of the bank account row chosen in the list, as text.
    ''' </summary>
    Public SECILIKAYIT As String
    Public ARAMA_SEKLI As ARAMA_SEKILLERI
    Public DETAYLI_ARA_TIPI As DETAYLI_ARA_TURU
    Public KART_ACILIS_TIPI As KART_ACILIS_TURU

    ''' <summary>
    ''' No value yet: the start of the three search values of the bank list.
    ''' </summary>
    Public Const Deger_Yok As String = ""

    ''' <summary>
    ''' The currency the bank list works in; it returns to TL when the list closes.
    ''' </summary>
    Public DOVIZLI_ISLEM As TS.Class_Genel.DIL

    Public Enum SayfaAdi
        BankaListesi
    End Enum

    ''' <summary>
    ''' Whether the user's rights allow changes on the given page.
    ''' </summary>
    Public Function YetkiGetir(ByVal SAYFA As SayfaAdi) As Boolean
        Return ElleFen.SelectionLoader.dof.BANKA_EKRANI
    End Function

    ''' <summary>
    ''' The caption of the chosen sort entry, shown on the Sort menu of the list.
    ''' </summary>
    Public Function LIST_SELECT(ByVal SECIM As ToolStripMenuItem, ByVal MENU As ToolStripMenuItem) As String
        Return SECIM.Text
    End Function

    Public Sub kodsiras(ByVal SINIF As Class1, ByVal FRM As BANKA_ANA, ByVal METIN As String)
        ElleFen.PageServiceConditionTable.SplitMenu(SINIF, FRM.MenuButton_Sirala, METIN)
    End Sub

    ''' <summary>
    ''' Reloads the bank list in the newly chosen order.
    ''' </summary>
    Public Sub SECILI_ORDER_BY_LIST(ByVal FRM As BANKA_ANA)
        FRM.BANKA_ARA()
    End Sub

    Public Enum LogTuru
        Silme
    End Enum

    ''' <summary>
    ''' Reloads the open bank account choosers after an account is deleted.
    ''' </summary>
    Public Sub ListeleriYenile()
        For Each Pencere As BANKA_SEC In Application.OpenForms.OfType(Of BANKA_SEC)().ToList()
            Pencere.BTN_SORGULA.PerformClick()
        Next
    End Sub

    Public Enum ARAMA_SEKILLERI
        Liste
        Detay
        Yok
    End Enum

    Public Enum DETAYLI_ARA_TURU
        BANKA
    End Enum

    ''' <summary>
    ''' How the bank card window was opened: to show and edit a stored card, or for a new one.
    ''' </summary>
    Public Enum KART_ACILIS_TURU
        KAYIT_DUZELT
        YENI_KAYIT
    End Enum

    ''' <summary>
    ''' The windows that a chosen bank account is handed to, in the order of the selection codes
    ''' the opening windows store in ConfigOptions.SeciliProcessQueue.
    ''' </summary>
    Public Enum SECIM_TURU
        CARI_KART
        CARI_KASA
        BANKA_VIRMAN
        CEK_GIRIS
        CEK_CIKIS
        SENET_GIRIS
        SENET_CIKIS
        KREDI_KARTI
        BANKA_HAREKET
        POS_TAHSILAT
        MASRAF_FISI
        GELIR_FISI
        ALIS_FATURA
        SATIS_FATURA
    End Enum

    ''' <summary>
    ''' The bank accounts whose fields match the entries. The text fields are compared with FILTRE:
    ''' BS means the field begins with the entry, BT that it ends with it, anything else that it
    ''' contains it. Empty entries match every row; DURUM "1" or "0" keeps only accounts in use or
    ''' out of use.
    ''' </summary>
    Public Function BANKA_ARA(ByVal BAGLANTI As FbConnection, ByVal KODU As String, ByVal BANKA_ADI As String, ByVal HESAP_TURU As String,
                              ByVal HESAP_ADI As String, ByVal HESAP_NO As String, ByVal IBAN_NO As String, ByVal FILTRE As String, ByVal DURUM As String) As DataSet
        Dim Kosullar As New List(Of String)
        Dim Komut As New FbCommand With {.Connection = BAGLANTI}
        Dim Alanlar = {("KODU", KODU), ("BANKA_ADI", BANKA_ADI), ("HESAP_TURU", HESAP_TURU), ("HESAP_ADI", HESAP_ADI), ("HESAP_NO", HESAP_NO), ("IBAN_NO", IBAN_NO)}
        For Each Alan In Alanlar
            If String.IsNullOrEmpty(Alan.Item2) Then Continue For
            Dim Deger As String = UCase(Alan.Item2)
            Select Case FILTRE
                Case "BS" : Deger = Deger & "%"
                Case "BT" : Deger = "%" & Deger
                Case Else : Deger = "%" & Deger & "%"
            End Select
            Kosullar.Add("UPPER(" & Alan.Item1 & ") LIKE @" & Alan.Item1)
            Komut.Parameters.AddWithValue("@" & Alan.Item1, Deger)
        Next
        If DURUM = "1" OrElse DURUM = "0" Then
            Kosullar.Add("KULLANIMDA = @DURUM")
            Komut.Parameters.AddWithValue("@DURUM", CInt(DURUM))
        End If
        Komut.CommandText = "SELECT * FROM KASABANKA" & If(Kosullar.Count = 0, "", " WHERE " & String.Join(" AND ", Kosullar)) & " ORDER BY KODU"
        Dim Sonuc As New DataSet
        Using Adaptor As New FbDataAdapter(Komut)
            Adaptor.Fill(Sonuc)
        End Using
        Return Sonuc
    End Function

    ''' <summary>
    ''' Shows the found accounts in the bank list and opens the card of the first one.
    ''' </summary>
    Public Sub DETAYI_DOLDUR(ByVal FRM As BANKA_ANA, ByVal DS As DataSet)
        FRM.BANKA_SORGU_LISTESI_YUKLE(DS)
        If DS.Tables(0).Rows.Count = 0 Then Exit Sub
        SECILIKAYIT = CStr(DS.Tables(0).Rows(0)("ID"))
        Dim Banka As New Cls_Banka
        Banka.BANKA_KART_BILGILERI_GOSTER(CLng(SECILIKAYIT), True, False)
    End Sub

End Module
End Namespace
