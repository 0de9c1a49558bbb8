Namespace TorvoRio
Partial Public Class CEK_SENET_EKBILGI

    Enum CekSenet_Cagiran
        FATURA_HAREKET
        FATURA_ISLEM_EKLE
    End Enum

    Enum Banka_Secim_Yeri
        CEK_SENET_EKBILGI
    End Enum

    Enum Cari_Secim_Yeri
        CEK_BORCLU
        CEK_KEFIL
    End Enum

    ''' <summary>
    ''' The window that opened the dialog and gets the details back; only FATURA_HAREKET opens it.
    ''' </summary>
    Friend Shared gl_CekSenet_Cagiran As CekSenet_Cagiran = CekSenet_Cagiran.FATURA_HAREKET
    ''' <summary>
    ''' 0 for a new payment, whose lists start at the blank row.
    ''' </summary>
    Friend Shared gl_Islem_Modu As Integer = 0
    Friend Shared gl_Banka_Secim_Yeri As Banka_Secim_Yeri
    Friend Shared gl_Cari_Secim_Yeri As Cari_Secim_Yeri

    ' The details handed back to FATURA_ISLEM_EKLE.
    Friend Shared gl_CekBankaLink As Long
    Friend Shared gl_CekBankaAdi As String
    Friend Shared gl_CekSubeNo As String
    Friend Shared gl_CekHesapNo As String
    Friend Shared gl_CekBankaIBANNo As String
    Friend Shared gl_CekBorcluCari As Long
    Friend Shared gl_CekBorcluCariAdi As String
    Friend Shared gl_CekBorcluYetkili As String
    Friend Shared gl_CekBorcluTelefon As String
    Friend Shared gl_CekBorcluAdresi As String
    Friend Shared gl_CekKefilCari As Long
    Friend Shared gl_CekKefilCariAdi As String
    Friend Shared gl_CekKefilYetkili As String
    Friend Shared gl_CekKefilTelefon As String
    Friend Shared gl_CekKefilAdresi As String

    ''' <summary>
    ''' The lists the dialog's combos show: the accounts kept as fixed definitions under a list
    ''' number, and the banks.
    ''' </summary>
    Private NotInheritable Class BAG_Database

        Shared Function GET_SABITTANIMLAR_LISTE(ByVal LISTE As Integer) As DataSet
            Return ElleFen.SelectionLoader.doo.SORGU("SELECT ""NO"", PARABIRIMI FROM SABIT_TANIMLAR WHERE LISTE_ID = @P0 ORDER BY ""NO""", LISTE)
        End Function

        Shared Function GET_BANKA_TANIMLARI() As DataSet
            Return ElleFen.SelectionLoader.doo.SORGU("SELECT ""NO"", BANKA FROM BANKA_TANIMLARI ORDER BY ""NO""")
        End Function

        Shared Function Dataset_HazirTABLO_SATIRI_OLUSTUR(ByVal TABLO As DataTable) As DataRow
            Return TABLO.NewRow()
        End Function

    End Class

End Class
End Namespace
