Namespace TorvoRio
''' <summary>
''' Helpers that the stock screens call without a qualifier.
''' </summary>
Module Stok_Ortak

    Public Enum STOK_KARTI_ACILIS_TIPLERI
        YENI_KAYIT
    End Enum

    ''' <summary>
    ''' How the stock card opens; the list screens set it before showing the card.
    ''' </summary>
    Public STOK_KARTI_ACILIS_TIPI As STOK_KARTI_ACILIS_TIPLERI

    Public Enum DETAYLI_ARA_TIPLERI
        STOK_SECIMI
    End Enum

    Public Enum TIC_ID_DEGISKENLERI
        HAYIR = 0
        ALIS = 1
        SATIS = 2
    End Enum

    ''' <summary>
    ''' Whether the company issues e-invoices; set from the company settings.
    ''' </summary>
    Public E_Faturasi_Kullaniyormu As Boolean

    ''' <summary>
    ''' Closing a record form hides it when KAPAT is set, so its default instance keeps its state.
    ''' </summary>
    Public Sub GENEL_KAYIT_FORMCLOSING(ByVal FORM As Form, ByVal KAPAT As Boolean)
        If KAPAT Then FORM.Visible = False
    End Sub

    Public Function BOSLUklari_KALDIR(ByVal METIN As String) As String
        Return Replace(METIN, " ", "")
    End Function

    ''' <summary>
    ''' Empties every text box and combo box on the form, those inside containers included.
    ''' </summary>
    Public Sub FORMU_TEMIZLE(ByVal FORM As Control)
        For Each KONTROL As Control In FORM.Controls
            If TypeOf KONTROL Is TextBoxBase OrElse TypeOf KONTROL Is ComboBox Then KONTROL.Text = ""
            FORMU_TEMIZLE(KONTROL)
        Next
    End Sub

End Module
End Namespace
