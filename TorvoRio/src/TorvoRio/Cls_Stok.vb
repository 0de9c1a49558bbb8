Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen.BaseBool
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ElleFen.TicariLibrary

Namespace TorvoRio
Partial Public Class Cls_Stok
    Dim FR As New Class1
    ''' KALDIRILDI
    Public RESIM_KALDIRILDI As Boolean = ElleFen.SelectionLoader.dog.RESIM_KALDIRILDI
    Dim cp As Bitmap
    ''' <summary>
    ''' Form kontrolslerine Stok Kartına ait temel bilgileri getirmek için kullanılır
    ''' </summary>
    Public Sub STOK_KARTI_COMBOBOX_LISTELE(COMBO_STOK As ComboBox)
        Dim GR_STOK As DataRow
        Dim aq As DataSet = Stok_Kartlari_Listesi()

        ' The combo is filled only from the first table of this result, so the query must return
        ' at least one table.
        aq = Sorgu("0")

        'GENEL STOK LISTESI GETIRILIR
        COMBOBOXA_AL(COMBO_STOK, aq.Tables(0))

        Buttonsiz(COMBO_STOK, "")
        ' Runs after filling, so the AD_STK column is set on the loaded rows.
        SENTINEL_COMBOBOX_LISTELE(COMBO_STOK, "AD_STK")
    End Sub
End Class
End Namespace
