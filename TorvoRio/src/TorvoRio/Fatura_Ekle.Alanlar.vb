' Declares the fields and constructor of a partial Windows Forms class: Friend fields can be set
' by other code in the same assembly, while Dim fields stay private to the form.
Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

    Dim CARI_ANA_HESAPLARI As New Class1

    Dim FTR As New Cls_Fatura
    Dim FTR_ODM_TAHSLAT As New Cls_Fatura_OdemeTahsilat
    Friend ex_FATURA_TURU As String = Nothing
    Friend ex_FATURA_NUMARASI As String = Nothing
    'SATIR GRID AYARLARI
    Dim BASLIK_HAM_GENISLIK As Integer
    Dim BASLIK_GENISLIK As Integer
    ''' <summary>
    ''' Assigning Nothing to a Decimal gives zero, so these three start at 0.
    ''' </summary>
    Dim FTR_YUVARLAMA_TOPLAM_TARIHI As Decimal = Nothing
    Dim FTR_YUVARLAMA_FARKI As Decimal = Nothing
    Dim FTR_YUVARLAMA_TOPLAM As Decimal = Nothing
    ''' <summary>
    ''' Both lists stay Nothing until some code assigns a new list, so adding to them first would
    ''' throw.
    ''' </summary>
    Dim FTR_KDV_SATIR_LISTESI As List(Of Decimal)
    Dim FTR_KDV_ORANLARI_LISTESI As List(Of Short)
    Friend FATURA_ID As Long
    Friend CARI_ID As Long
    Friend CARI_KODU As String = Nothing
    Friend CARI_ADI As String = Nothing
    Friend DEPO_KODU As String = Nothing
    Friend DOVIZ_TURU As String = Nothing
    Friend ACIKLAMA As String = Nothing
    Friend BELGE_NO As String = Nothing

    Dim FTR_HARICI_ISEE_ As String = Nothing

    Dim STK_CLS As New Cls_Stok

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
