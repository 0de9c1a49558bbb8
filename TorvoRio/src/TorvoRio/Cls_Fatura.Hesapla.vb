Namespace TorvoRio
''' <summary>
''' What FATURA_HESAPLA (Cls_Fatura.FaturaHesapla) works with: the invoice screen Fatura_Ekle, the columns of its
''' line grid by name, the number helpers and the state of the line menu.
''' </summary>
Partial Public Class Cls_Fatura

    Private FONK As New Class1
    Private FonkForm As New Class1

    ''' <summary>
    ''' The open invoice screen and its account panel.
    ''' </summary>
    Private ReadOnly Property RG_Fatura_Bilgiler As Fatura_Ekle
        Get
            Return My.Forms.Fatura_Ekle
        End Get
    End Property

    Private ReadOnly Property PNL_FATURA As Fatura_Ekle
        Get
            Return My.Forms.Fatura_Ekle
        End Get
    End Property

    ''' <summary>
    ''' The VAT rate of the last recomputed row, kept from one row and one run to the next.
    ''' </summary>
    Private PF_ORAN As Decimal

    ''' <summary>
    ''' True when the cells hold plain numbers and are read without conversion.
    ''' </summary>
    Private sendeMiyim As Boolean

    ''' <summary>
    ''' The columns of the line grid that FATURA_HESAPLA reads and writes, each under its own name.
    ''' </summary>
    Private STK_KODU As New DataGridViewTextBoxColumn With {.Name = "STK_KODU"}
    Private STK_CINSI As New DataGridViewTextBoxColumn With {.Name = "STK_CINSI"}
    Private MIKTAR As New DataGridViewTextBoxColumn With {.Name = "MIKTAR"}
    Private NET_BIRIM_FIYAT As New DataGridViewTextBoxColumn With {.Name = "NET_BIRIM_FIYAT"}
    Private KDV As New DataGridViewTextBoxColumn With {.Name = "KDV"}
    Private KDV_KAZANC_ORANI As New DataGridViewTextBoxColumn With {.Name = "KDV_KAZANC_ORANI"}
    Private KDV_TUTARI_ As New DataGridViewTextBoxColumn With {.Name = "KDV_TUTARI_"}
    Private KDV_MATRAH_ As New DataGridViewTextBoxColumn With {.Name = "KDV_MATRAH_"}
    Private KDV_BIRIM_Fİyati_ As New DataGridViewTextBoxColumn With {.Name = "KDV_BIRIM_Fİyati_"}
    Private TOPLAM_TUTAR As New DataGridViewTextBoxColumn With {.Name = "TOPLAM_TUTAR"}
    Private TOPLAM_TUTAR_ As New DataGridViewTextBoxColumn With {.Name = "TOPLAM_TUTAR_"}
    Private TOPLAM_NET_TUTAR_ As New DataGridViewTextBoxColumn With {.Name = "TOPLAM_NET_TUTAR_"}
    Private TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_ As New DataGridViewTextBoxColumn With {.Name = "TOPLAM_KDV_HARIC_ISKONTOSUZ_TUTAR_"}
    Private TOPLAM_KDV_DAHIL_ISKONTOSUZ_TUTAR_ As New DataGridViewTextBoxColumn With {.Name = "TOPLAM_KDV_DAHIL_ISKONTOSUZ_TUTAR_"}
    Private BIRIM_FIYATI_KDV_HARIC_ As New DataGridViewTextBoxColumn With {.Name = "BIRIM_FIYATI_KDV_HARIC_"}
    Private BIRIM_FIYATI_KDV_DAHIL_ As New DataGridViewTextBoxColumn With {.Name = "BIRIM_FIYATI_KDV_DAHIL_"}
    Private ISKONTOLU_BIRIM_FIYATI_KDV_HARIC_ As New DataGridViewTextBoxColumn With {.Name = "ISKONTOLU_BIRIM_FIYATI_KDV_HARIC_"}
    Private ISKONTOLU_BIRIM_FIYATI_KDV_DAHIL_ As New DataGridViewTextBoxColumn With {.Name = "ISKONTOLU_BIRIM_FIYATI_KDV_DAHIL_"}
    Private ISKONTO_YUZDE_1 As New DataGridViewTextBoxColumn With {.Name = "ISKONTO_YUZDE_1"}
    Private ISKONTO_TUTARI_1_ As New DataGridViewTextBoxColumn With {.Name = "ISKONTO_TUTARI_1_"}
    Private ISKONTO_TUTARI_3_ As New DataGridViewTextBoxColumn With {.Name = "ISKONTO_TUTARI_3_"}
    Private DOVIZ_TURU As New DataGridViewTextBoxColumn With {.Name = "DOVIZ_TURU"}
    Private DOVIZ_KUR As New DataGridViewTextBoxColumn With {.Name = "DOVIZ_KUR"}
    Private DOVIZ_TUTARI_ As New DataGridViewTextBoxColumn With {.Name = "DOVIZ_TUTARI_"}
    Private DEGER_1 As New DataGridViewTextBoxColumn With {.Name = "DEGER_1"}
    Private DEGER_2 As New DataGridViewTextBoxColumn With {.Name = "DEGER_2"}
    Private DEGER_3 As New DataGridViewTextBoxColumn With {.Name = "DEGER_3"}
    Private DEGER_4 As New DataGridViewTextBoxColumn With {.Name = "DEGER_4"}
    Private DEGER_5 As New DataGridViewTextBoxColumn With {.Name = "DEGER_5"}

    Private Enum VarlikSurecTipi
        Komisyon
    End Enum

    ''' <summary>
    ''' The commission of each row, as FATURA_HESAPLA reports it: the document and process kind, the
    ''' kind code, the quantity in the currency, the amount, the account and the sales representative.
    ''' The program keeps no commissions.
    ''' </summary>
    Private Sub MSG_BILGI(ByVal EVRAK As Shared_Methods.EVRAK_DETAY_TIPI, ByVal SUREC As VarlikSurecTipi, ByVal TIP As Integer, ByVal MIKTAR As Decimal, ByVal TUTAR As String, ByVal CARI As Object, ByVal PLASIYER As String)
    End Sub

    ''' <summary>
    ''' The row special codes are applied here; the invoice lines of this program carry none.
    ''' </summary>
    Private Sub SATIR_OZEL_KODLARIN_UYGULAMA_BULUNDUGU_YER(ByVal SATIR As Integer)
    End Sub
End Class

''' <summary>
''' The invoice kind, series and heading of the invoice being computed.
''' </summary>
Friend NotInheritable Class RG_Bilgiler
    Friend Shared RG_FATURA_TIPI As Cls_Fatura.Fatura_Tipi
    Friend Shared RG_FATURA_SERI As String = ""
    Friend Shared PR_ACIKLAMA As String = ""
End Class

''' <summary>
''' The state of the line menu of the invoice screen: a row waiting for a new stock card, the
''' currency block, and the colouring of the rows of two chosen stock codes.
''' </summary>
Friend NotInheritable Class RG_Menu_Fatura_Panel
    Friend Shared TmpYeniStokKart_Row As String = ""
    Friend Shared DOVIZ_TUTARINI_HESAPLAMAYI_ENGELLE As Boolean
    Friend Shared MAVIYE_BOYARIM_HEM_SURUKLUYORUM As Boolean
    Friend Shared TMP_RENK_3 As String = "#FFFFFF"
    Friend Shared TMP_RENK_5 As String = "#ADD8E6"
    Friend Shared TMP_STK_KODU_1 As String = ""
    Friend Shared TMP_STK_KODU_2 As String = ""
End Class

''' <summary>
''' The number of decimals the invoice figures are shown with.
''' </summary>
Friend NotInheritable Class RG_Genel
    Friend Const FIYAT_G_FORMAT As Integer = 2
    Friend Const ISKONTOLU_FIYAT_G_FORMAT As Integer = 2
    Friend Const ISKONTOSUZ_FIYAT_G_FORMAT As Integer = 2
    Friend Const MIKTAR_G_FORMAT As Integer = 2
End Class

''' <summary>
''' A grid value read as a number (TIP 1), or a number rounded to two decimals (TIP 2).
''' </summary>
Friend NotInheritable Class HESAPLAMALAR
    Friend Shared Function DEGER_DEGISTIREK_HESAPLA(ByVal DEGER As Object, ByVal TIP As Integer) As Decimal
        Dim SAYI As Decimal = New Class1().CIFT_TIRNAK(DEGER, 0)
        Return If(TIP = 2, Math.Round(SAYI, 2), SAYI)
    End Function

    Friend Shared Function DEGERI_DEGISTIREK_HESAPLA(ByVal DEGER As Object, ByVal TIP As Integer) As Decimal
        Return DEGER_DEGISTIREK_HESAPLA(DEGER, TIP)
    End Function
End Class

Friend NotInheritable Class Shared_Methods
    Friend Enum EVRAK_DETAY_TIPI
        Fatura
    End Enum

    ''' <summary>
    ''' An amount in the currency of the rate KUR: TUTAR divided by KUR, rounded to BASAMAK decimals.
    ''' </summary>
    Friend Shared Function DEGERI_DEGISTIREK_HESAPLA(ByVal TUTAR As Object, ByVal KUR As Object, ByVal BASAMAK As Integer, ByVal TIP As Integer) As Decimal
        Dim BOLEN As Decimal = HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(KUR, TIP)
        If BOLEN = 0 Then Return 0
        Return Math.Round(HESAPLAMALAR.DEGER_DEGISTIREK_HESAPLA(TUTAR, TIP) / BOLEN, BASAMAK)
    End Function

    ''' <summary>
    ''' The colour written as "#RRGGBB".
    ''' </summary>
    Friend Shared Function HEXA_DONUSTUR(ByVal RENK As String) As Color
        Return ColorTranslator.FromHtml(RENK)
    End Function
End Class
End Namespace
