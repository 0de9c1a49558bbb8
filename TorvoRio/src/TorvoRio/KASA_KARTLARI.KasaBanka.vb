Namespace TorvoRio
Partial Public Class KASA_KARTLARI

    ''' <summary>
    ''' The buttons that act on one card are usable only while a card row is selected.
    ''' </summary>
    Private Sub DGV_KASA_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim Secili As Boolean = DGV_KASA.CurrentRow IsNot Nothing
        BTN_GOSTER.Enabled = Secili
        BTN_SIL.Enabled = Secili
        Button_Varsayilan.Enabled = Secili
    End Sub

End Class
End Namespace
