Namespace TorvoRio
Partial Public Class FATURA_ANA

    ''' <summary>
    ''' Saves the grid and window settings of the list, as closing does; with KAPAT the window then closes.
    ''' </summary>
    Private Sub AYARLARI_KAYDET(ByVal KAPAT As Boolean)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN(Me, Grid_FATURA_ANA)
        ElleFen.SelectionLoader.dor.FORM_KAPANIRKEN_AYARLAR(Me)
        If KAPAT Then Me.Close()
    End Sub

End Class
End Namespace
