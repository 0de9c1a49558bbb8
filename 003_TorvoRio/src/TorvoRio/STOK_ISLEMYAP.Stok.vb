Namespace TorvoRio
Partial Public Class STOK_ISLEMYAP

    ''' <summary>
    ''' The document the movement belongs to; the opening screen sets it.
    ''' </summary>
    Public Enum ISLEM_TURU
        ALIS_FATURASI
        SATIS_FATURASI
        SIPARIS_FISI
        IRSALIYE
    End Enum

    Public ISLEM_ID As ISLEM_TURU
    ''' <summary>
    ''' 1 when the form opens for a new movement, so units, price and document number are filled.
    ''' </summary>
    Public ISLEM_MODU As Integer
    ''' <summary>
    ''' Whether closing the window hides it.
    ''' </summary>
    Public DISLEM As Boolean

    ''' <summary>
    ''' The document number that follows the highest one among the stock movements.
    ''' </summary>
    Private Function EVRAK_NO_GETIR(ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID) As String
        Dim DS As DataSet = ElleFen.SorguDataSet("SELECT MAX(ISLEMNO) FROM TIGER3STOKHAREKET")
        If DS Is Nothing OrElse IsDBNull(DS.Tables(0).Rows(0).Item(0)) Then Return ISL.SONRAKI_BELGE_NO("", 1)
        Return ISL.SONRAKI_BELGE_NO(CStr(DS.Tables(0).Rows(0).Item(0)), 1)
    End Function

End Class
End Namespace
