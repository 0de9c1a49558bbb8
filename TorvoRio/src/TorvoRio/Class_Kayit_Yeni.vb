' Creates one instance of each helper object at construction and exposes ID_AL, which swaps the
' literal code "BOŞ" for Class1.ISLEM_KODLARI.BOSH and returns the DataSet that SORGU_DATASET
' produces for that code.
Namespace TorvoRio
Partial Public Class Class_Kayit_Yeni
    Inherits Class_KayitGoster
    Dim Temp_1 As Class1
    Dim M_KasaHar As Cls_KasaHareket
    Dim M_CariHar As Cls_CariHareket
    Dim M_Faturalar As Cls_Fatura
    Dim M_Bankalar As Cls_BankaHareket
    Dim M_Giderler As Cls_Giderler
    Dim M_Stok As Cls_Stok
    Dim M_Banka As Cls_Banka
    Dim M_Satislar As Class_Satis_Detay

    Sub New()
        Temp_1 = New Class1
        M_KasaHar = New Cls_KasaHareket
        M_CariHar = New Cls_CariHareket
        M_Faturalar = New Cls_Fatura
        M_Bankalar = New Cls_BankaHareket
        M_Giderler = New Cls_Giderler
        M_Stok = New Cls_Stok
        M_Banka = New Cls_Banka
        M_Satislar = New Class_Satis_Detay
    End Sub

    Public Function ID_AL(ByVal ISLEM_KODU As String) As DataSet

        ' Only the exact string "BOŞ" is swapped; any other code passes through unchanged.
        If ISLEM_KODU = "BOŞ" Then ISLEM_KODU = Class1.ISLEM_KODLARI.BOSH
        Dim ID_DS As New DataSet

        ' The empty DataSet created above is replaced by the query result.
        ID_DS = ElleFen.SelectionLoader.dpa.SORGU_DATASET(PUB_ALINANLAR, ISLEM_KODU, "")

        Return ID_DS
    End Function
End Class
End Namespace
