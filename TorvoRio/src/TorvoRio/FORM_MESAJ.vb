Namespace TorvoRio
''' <summary>
''' Form that opens ElleFen.Baglanti.SqlCon when it loads and closes it when the form closes. While
''' the form is shown, the connection stays open for doy.MESAJLAR_LISTESI_YUKLE and
''' doy.MESAJ_GORUNTULE. Both Load and a row click pass the value of the first selected cell in
''' DGV_DUYURU to MESAJ_GORUNTULE. Clicked links in RichTextBox1 are started only if they parse as
''' absolute http, https, mailto or ftp URIs.
''' </summary>
Public Class FORM_MESAJ

    Private Sub FORM_MESAJ_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The connection is closed before disposal so that each Open in Load has a matching Close.
        ElleFen.Baglanti.SqlCon.Close()
        Dispose(True)

    End Sub

    Private Sub FORM_MESAJ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The connection stays open while the form is shown; FormClosing closes it.
        ElleFen.Baglanti.SqlCon.Open()
        ElleFen.SelectionLoader.doy.MESAJLAR_LISTESI_YUKLE()

        If DGV_DUYURU.Rows.Count > 0 Then
            ' Selecting row 0 first makes SelectedCells(0) refer to that row, so its value is
            ' shown without a click.
            DGV_DUYURU.Rows(0).Selected = True
            ElleFen.SelectionLoader.doy.MESAJ_GORUNTULE(CStr(DGV_DUYURU.SelectedCells(0).Value))
        End If

    End Sub

    Private Sub DGV_DUYURU_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_DUYURU.CellClick
        ' Header clicks report RowIndex -1 and are skipped.
        If e.RowIndex >= 0 AndAlso Not DGV_DUYURU.SelectedCells(0).Value = Nothing Then
            ElleFen.SelectionLoader.doy.MESAJ_GORUNTULE(CStr(DGV_DUYURU.SelectedCells(0).Value))
            ' Regular weight marks the row as read.
            DGV_DUYURU(1, e.RowIndex).Style.Font = New Font("Microsoft Sans Serif", 9.0!, FontStyle.Regular)
        End If
    End Sub


    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        Dim hedef As Uri = Nothing
        If Not Uri.TryCreate(e.LinkText, UriKind.Absolute, hedef) Then
            If Not Uri.TryCreate(Uri.UriSchemeHttp & Uri.SchemeDelimiter & e.LinkText, UriKind.Absolute, hedef) Then
                Return
            End If
        End If
        ' Links with any other scheme are never started.
        If hedef.Scheme = Uri.UriSchemeHttp OrElse hedef.Scheme = Uri.UriSchemeHttps OrElse
           hedef.Scheme = Uri.UriSchemeMailto OrElse hedef.Scheme = Uri.UriSchemeFtp Then
            ' AbsoluteUri is started instead of the raw link text, so the scheme that was checked
            ' is the one used.
            Process.Start(hedef.AbsoluteUri)
        End If
    End Sub

    Private Sub DGV_DUYURU_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_DUYURU.CellContentClick

    End Sub
End Class
End Namespace
