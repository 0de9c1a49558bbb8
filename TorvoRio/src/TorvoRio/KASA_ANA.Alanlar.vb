Imports System.ServiceModel
Namespace TorvoRio
Partial Public Class KASA_ANA
    Inherits System.Windows.Forms.Form

    'Windows Form Designer ile gerekli

    Dim KasaIslemleri As New Class1
    Dim KasaHareket As New Cls_KasaHareket

    ''' <summary>
    ''' These permissions are read once when the form is created; later changes to their sources do
    ''' not reach an open form.
    ''' </summary>
    Public KASA_ANA_GUNCELLE_IZIN As Boolean = GRID_SATIR_SIL_IZIN
    Dim FIS_YAZDIRMA_IZIN As Boolean = KASA_YENILE_IZIN
    Dim DONEM_BASI_IZIN As String = AYARLAR_IZIN
    Dim DONEM_SONU_IZIN As String = AYARLAR_IZIN
    Dim DB_ADI_IZIN As String = AYARLAR_IZIN

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
End Namespace
