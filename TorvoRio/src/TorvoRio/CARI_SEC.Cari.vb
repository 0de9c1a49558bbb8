Namespace TorvoRio
Partial Public Class CARI_SEC

    ''' <summary>
    ''' From the list, Enter takes the selected account.
    ''' </summary>
    Private Sub DGV_CARI_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Me.AcceptButton = Button_Sec
    End Sub

    Private Sub DURUM_YAZ(ByVal METIN As String)
        LABEL_FORMBILGI.Text = METIN
    End Sub
End Class
End Namespace
