Namespace TorvoRio
Partial Public Class RAPOR_STOK_HAREKETLER

    ' The filters that the window's clearing resets and its other pieces do not declare, and the status line.
    Friend WithEvents STOK_KODU As CheckBox
    Friend WithEvents DEPO As DC_COMBO
    Friend WithEvents BIRIM As DC_COMBO
    Friend WithEvents MARKA As DC_COMBO
    Friend WithEvents LBL_DURUM As Label

    Private Sub DURUM_GOSTER(ByVal METIN As String)
        LBL_DURUM.Text = METIN
    End Sub

End Class
End Namespace
