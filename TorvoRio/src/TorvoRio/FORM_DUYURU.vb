' A form pairs the DGV_DUYURU grid with a rich text box. On load it calls
' dox.DUYURULAR_LISTESI_YUKLE, selects the first row if there is one, and passes that row's first
' cell to DUYURU_GORUNTULE. A cell click repeats this for the current row and sets column 1 of
' that row to regular Tahoma 9.
Namespace TorvoRio
Public Class FORM_DUYURU
    Public Sub New()

        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra başlangıç bilgilerini ekleyin.

    End Sub
    Private Sub FORM_DUYURU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.dox.DUYURULAR_LISTESI_YUKLE()
        DGV_DUYURU.ClearSelection()
        ' Rows(0) would throw on an empty grid, so nothing is shown then.
        If DGV_DUYURU.Rows.Count > 0 Then
            DGV_DUYURU.Rows(0).Selected = True
            ElleFen.SelectionLoader.dox.DUYURU_GORUNTULE(CStr(DGV_DUYURU.CurrentRow.Cells(0).Value))
        End If

    End Sub
    Private Sub FORM_DUYURU_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Me.Visible = False

    End Sub
    Private Sub DGV_DUYURU_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_DUYURU.CellContentClick

    End Sub
    Private Sub DGV_DUYURU_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_DUYURU.CellContentDoubleClick

    End Sub
    Private Sub RichTextBox1_Link(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked

        Dim hedef As Uri = Nothing
        ' TryCreate fails on relative or malformed link text, so nothing starts.
        If Uri.TryCreate(e.LinkText, UriKind.Absolute, hedef) AndAlso WEB_BAGLANTISI_MI(hedef) Then
            Process.Start(hedef.AbsoluteUri)
        End If

    End Sub
    Private Shared Function WEB_BAGLANTISI_MI(hedef As Uri) As Boolean
        Return hedef.Scheme = Uri.UriSchemeHttp OrElse
               hedef.Scheme = Uri.UriSchemeHttps OrElse
               hedef.Scheme = Uri.UriSchemeFtp OrElse
               hedef.Scheme = Uri.UriSchemeMailto
    End Function
    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub
    Private Sub DGV_DUYURU_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_DUYURU.CellClick
        Try
            ' The empty Catch swallows any failure here, such as a missing current row.
            If Not DGV_DUYURU.CurrentRow.Cells(0).Value = Nothing Then
                ElleFen.SelectionLoader.dox.DUYURU_GORUNTULE(CStr(DGV_DUYURU.CurrentRow.Cells(0).Value))
                ' A header click gives RowIndex -1, so Item throws and the Catch swallows it.
                DGV_DUYURU.Item(1, e.RowIndex).Style.Font = New Font("Tahoma", 9.0!, FontStyle.Regular)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button_Kontrol_Click(sender As Object, e As EventArgs) Handles Button_Kontrol.Click
        Try
            ' Any error from the check is ignored.
            ElleFen.SelectionLoader.dox.YENI_BILDIRIM_VARMI()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
