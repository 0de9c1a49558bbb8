Namespace TorvoRio
Partial Public Class STOK_ANA

    ''' <summary>
    ''' The search button and its menu item run the stock search that STOK_ARA builds.
    ''' </summary>
    Private Sub BTN_SORGULA_Click(sender As Object, e As EventArgs) Handles BTN_SORGULA.Click, MenuButton_Yenile.Click
        STOK_ARA()
    End Sub

    ''' <summary>
    ''' In list mode the grid is read only.
    ''' </summary>
    Private Sub ISLEM_MODU_AYARLA(ByVal LISTE_MODU As Boolean)
        DGV_STOK.ReadOnly = LISTE_MODU
    End Sub

End Class
End Namespace
