' Shows license state in a form: on load it splits a stored pipe-separated string and, depending
' on LAZIM, either fills and locks the standard and pro license fields or clears and unlocks them.
' The first part goes to the standard date label, the second to the pro date label, and the third
' to a license number box.
Namespace TorvoRio
Public Class LISANSLAMA
    Dim Lisans As New Class1

    Private Sub LISANSLAMA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub LISANSLAMA_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Key code 13 is Enter; pressing it passes this form to ElleFen.SelectionLoader.FormEfekt
        ' with False.
        If e.KeyCode = 13 Then ElleFen.SelectionLoader.FormEfekt(Me, False)
    End Sub

    Private Sub LISANSLAMA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Parca() As String
        ' GetSetting returns the empty default when nothing is stored, and splitting an empty
        ' string yields a single empty element.
        Dim Bilgi As String = GetSetting("AppName", "Section", "Key", "")
        ' For example "a|b|c" gives Parca(0)="a", Parca(1)="b" and Parca(2)="c".
        Parca = Bilgi.Split("|"c)

        ' A LAZIM value that matches no case leaves every control as the designer set it.
        Select Case LAZIM
            Case TETIK.queryList
                BTN_STANDART_OK.Visible = False
                IMG_STANDART.Visible = True
                BTN_PRO_OK.Visible = False
                IMG_PRO.Visible = True
                ' An index past the split parts throws here, and the catch blanks both date labels
                ' instead.
                Try
                    LBL_STANDART_LISANS_TARIH.Text = Trim(Parca(0))
                    LBL_PRO_LISANS_TARIH.Text = Trim(Parca(1))
                Catch ex As Exception
                    LBL_STANDART_LISANS_TARIH.Text = String.Empty
                    LBL_PRO_LISANS_TARIH.Text = String.Empty
                End Try
                TEXT_STANDART_GUNVENLIKNO.Enabled = False
                TEXT_PRO_GUVENLIKNO.Enabled = False
                ' In this case the standard number box shows fixed text rather than a stored
                ' value.
                TEXT_STANDART_LISANSNO.Text = "Ömür Boyu"
                TEXT_STANDART_LISANSNO.Enabled = False
                TEXT_PRO_LISANSNO.Text = Trim(Parca(2))
                TEXT_PRO_LISANSNO.Enabled = False
            Case TETIK.firstCaption
                BTN_STANDART_OK.Visible = False
                IMG_STANDART.Visible = True
                Try
                    LBL_STANDART_LISANS_TARIH.Text = Trim(Parca(0))
                Catch ex As Exception
                    LBL_STANDART_LISANS_TARIH.Text = String.Empty
                End Try
                TEXT_STANDART_GUNVENLIKNO.Enabled = False
                TEXT_STANDART_LISANSNO.Text = Trim(Parca(2))
                TEXT_STANDART_LISANSNO.Enabled = False
            ' The reverse of the other cases: OK buttons shown, images hidden, and fields cleared
            ' and enabled for entry.
            Case TETIK.nextVersion
                BTN_STANDART_OK.Visible = True
                IMG_STANDART.Visible = False
                BTN_PRO_OK.Visible = True
                IMG_PRO.Visible = False
                LBL_STANDART_LISANS_TARIH.Text = String.Empty
                LBL_PRO_LISANS_TARIH.Text = String.Empty
                TEXT_STANDART_GUNVENLIKNO.Enabled = True
                TEXT_PRO_GUVENLIKNO.Enabled = True
                TEXT_STANDART_LISANSNO.Text = String.Empty
                TEXT_STANDART_LISANSNO.Enabled = True
                TEXT_PRO_LISANSNO.Text = String.Empty
                TEXT_PRO_LISANSNO.Enabled = True
        End Select
    End Sub

    Private Sub TEXT_STANDART_GUNVENLIKNO_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TEXT_STANDART_GUNVENLIKNO.KeyPress
        ' Marking every key press handled keeps typed characters out of this box; the pro box
        ' handler below does the same.
        e.Handled = True
    End Sub

    Private Sub TEXT_PRO_GUVENLIKNO_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TEXT_PRO_GUVENLIKNO.KeyPress
        e.Handled = True
    End Sub

    Private Sub BTN_STANDART_OK_Click(sender As Object, e As EventArgs) Handles BTN_STANDART_OK.Click

    End Sub

    Private Sub BTN_PRO_OK_Click(sender As Object, e As EventArgs) Handles BTN_PRO_OK.Click

    End Sub
End Class
End Namespace
