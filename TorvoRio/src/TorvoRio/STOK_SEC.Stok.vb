Namespace TorvoRio
Partial Public Class STOK_SEC

    ''' <summary>
    ''' Which screen asked for the stock; Fatura_Ekle sets it as StubFactory.cbc before opening the list.
    ''' </summary>
    Public Enum STOK_SECIM_TIPLERI
        FATURA
        STOK_LISTESI
        SIPARIS_STOK_KODU
        SIPARIS_STOK_ADI
    End Enum

    ''' <summary>
    ''' A stock can be taken only while a row is selected.
    ''' </summary>
    Private Sub DGV_STOK_SelectionChanged(sender As Object, e As EventArgs)
        Button_Sec.Enabled = DGV_STOK.SelectedRows.Count > 0
    End Sub

    ''' <summary>
    ''' Shows the named cursor ("Hand", "No", ...) over the list.
    ''' </summary>
    Private Sub IMLEC_AYARLA(ByVal IMLEC As String)
        DGV_STOK.Cursor = CType(New CursorConverter().ConvertFromString(IMLEC), Cursor)
    End Sub

End Class
End Namespace
