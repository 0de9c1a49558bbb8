Namespace TorvoRio
''' <summary>
''' The split lines of an invoice's payment and what the split posting of Cls_Fatura_OdemeTahsilat.BolunmusKayit
''' reads: the lines by kind of account, the kind of the operation, the branch and the dates.
''' </summary>
Partial Public Class Cls_Fatura_OdemeTahsilat

    Friend Enum REFERANS_ENUM
        SATIS_FATURASI
        IADE_FATURASI
        ALIS_FATURASI
    End Enum

    Friend NotInheritable Class OZEL_KOD
        Friend Enum ISLEM_TIPI
            TAHSILAT
            ODEME
        End Enum
    End Class

    Private ReadOnly Property TicariIslemTipi As Integer
        Get
            Return CInt(FaturaTipi())
        End Get
    End Property

    Friend ReadOnly Property SubeId As Long
        Get
            Return ElleFen.OturumBilgileri.SubeID
        End Get
    End Property

    ''' <summary>
    ''' The date and the due date of the payment, as its window holds them.
    ''' </summary>
    Friend ReadOnly Property EvrakTarihi As Date
        Get
            Return My.Forms.FATURA_HAREKET.DT_TARIH.Value
        End Get
    End Property

    Friend ReadOnly Property ODEME_VADESI As Date
        Get
            Return My.Forms.FATURA_HAREKET.DT_VADE.Value
        End Get
    End Property

    ''' <summary>
    ''' The active split lines of the invoice by account kind (KASA, CEK_SENET, KREDI_KARTI, VADELI,
    ''' BORC, BANKA, CARI) and direction.
    ''' </summary>
    Private Function BOLUNMUS_SATIRLAR(ByVal TURU As String, ByVal YON As OZEL_KOD.ISLEM_TIPI, ByVal FATURA_ID As Long) As DataSet
        Return SQL_ExecuteDataset(PARAMETRELI("SELECT * FROM PERIFERIK_KASA WHERE AKTIF = 1 AND FATURA_ID = @FATURA_ID AND ODEME_TURU = @TURU AND YON = @YON", "FATURA_ID", FATURA_ID, "TURU", TURU, "YON", YON.ToString()))
    End Function

    Private Function OdemeTahsilatHesabi(ByVal YON As OZEL_KOD.ISLEM_TIPI) As DataSet
        Return BOLUNMUS_SATIRLAR("KASA", YON, ElleFen.ToolboxToken.Fatura_ID)
    End Function

    Private Function CekSenedeIslemYapilsinMi(ByVal YON As OZEL_KOD.ISLEM_TIPI) As DataSet
        Return BOLUNMUS_SATIRLAR("CEK_SENET", YON, ElleFen.ToolboxToken.Fatura_ID)
    End Function

    Private Function KrediKartiyaIslemYapilsinMi(ByVal YON As OZEL_KOD.ISLEM_TIPI) As DataSet
        Return BOLUNMUS_SATIRLAR("KREDI_KARTI", YON, ElleFen.ToolboxToken.Fatura_ID)
    End Function

    Private Function VadeliHesabaIslemYapilsinMi(ByVal YON As OZEL_KOD.ISLEM_TIPI) As DataSet
        Return BOLUNMUS_SATIRLAR("VADELI", YON, ElleFen.ToolboxToken.Fatura_ID)
    End Function

    Private Function ye_borc_gore_KasaHesap(ByVal YON As OZEL_KOD.ISLEM_TIPI) As DataSet
        Return BOLUNMUS_SATIRLAR("BORC", YON, ElleFen.ToolboxToken.Fatura_ID)
    End Function

    Private Function PerifericBankaTahsilatYap(ByVal AKTIF As Boolean, ByVal FATURA_ID As Long) As DataSet
        Return BOLUNMUS_SATIRLAR("BANKA", OZEL_KOD.ISLEM_TIPI.TAHSILAT, FATURA_ID)
    End Function

    Private Function PerifericBankaOdemeYap(ByVal AKTIF As Boolean, ByVal FATURA_ID As Long) As DataSet
        Return BOLUNMUS_SATIRLAR("BANKA", OZEL_KOD.ISLEM_TIPI.ODEME, FATURA_ID)
    End Function

    Private Function PerifericCariTahsilatYap(ByVal AKTIF As Boolean, ByVal FATURA_ID As Long) As DataSet
        Return BOLUNMUS_SATIRLAR("CARI", OZEL_KOD.ISLEM_TIPI.TAHSILAT, FATURA_ID)
    End Function

    Private Function PerifericCariOdemeYap(ByVal AKTIF As Boolean, ByVal FATURA_ID As Long) As DataSet
        Return BOLUNMUS_SATIRLAR("CARI", OZEL_KOD.ISLEM_TIPI.ODEME, FATURA_ID)
    End Function

    ''' <summary>
    ''' All the split lines of an invoice, active or not.
    ''' </summary>
    Friend NotInheritable Class PERIFERIK_KASA
        Friend Enum CMDWhere
            Aktif
        End Enum

        Friend Const FATURA_ID As String = "FATURA_ID"

        Friend Shared Function PERIFERIK_KASA_Select_where(ByVal KOSUL As CMDWhere, ByVal DEGER As Object, ByVal KOLON As String, ByVal KOLON_DEGERI As Object) As DataSet
            Return SQL_ExecuteDataset(PARAMETRELI("SELECT * FROM PERIFERIK_KASA WHERE " & KOSUL.ToString().ToUpperInvariant() & " = @DEGER AND " & KOLON & " = @KOLON_DEGERI", "DEGER", DEGER, "KOLON_DEGERI", KOLON_DEGERI))
        End Function
    End Class
End Class
End Namespace
