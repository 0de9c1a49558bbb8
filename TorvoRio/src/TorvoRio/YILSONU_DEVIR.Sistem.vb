Namespace TorvoRio
Partial Public Class YILSONU_DEVIR

    ''' <summary>
    ''' The year-end choices of this window, which the option handlers write and the transfer reads.
    ''' </summary>
    Private ReadOnly Property FAL As Class_Devir
        Get
            Return bvh
        End Get
    End Property

    ' The account options under the names the account handlers give them.
    Private ReadOnly Property CARI___BEKLEMEDE_OLAN_ISLE As Panel
        Get
            Return GRP_CARIKARTLARI
        End Get
    End Property
    Private ReadOnly Property CARI___TUMUNU_ISLE As CheckBox
        Get
            Return CHK_PASIF_OLANLAR_SIL
        End Get
    End Property
    Private ReadOnly Property CARI___TOPLAMI_SIFIR_OLAN_ISLE As CheckBox
        Get
            Return CHK_BAKIYE_SIF_OLANLAR_SIL
        End Get
    End Property
    Private ReadOnly Property CARI___GIRIS_CIKIS_TUTARLARI_AKTAR As CheckBox
        Get
            Return Chk_BAKIYE_BORC_ALACAK
        End Get
    End Property

    ''' <summary>
    ''' The year before this one, when the working year cannot be read as a number.
    ''' </summary>
    Private ReadOnly Property ONCEKI_YIL As String
        Get
            Return CStr(Now.Year - 1)
        End Get
    End Property

    Private Sub DEMO_UYARISI()
        MsgBox("Yıl sonu devri deneme sürümünde yapılamaz.", MsgBoxStyle.Exclamation, DEFAULT_BASLIK)
    End Sub

End Class
End Namespace
