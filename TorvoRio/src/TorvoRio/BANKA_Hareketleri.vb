' Opens the BANKA_HAREKET_EKLE form as a modal dialog, centred and owned by this form, from the
' new-entry click or, on a grid double-click, at a fixed 692 by 570 size.
Imports System.Data.SqlClient
Namespace TorvoRio
Partial Public Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer


    Private Sub btn_yeni_Click(sender As Object, e As EventArgs)
        Dim Banka_Hareket_Sec As New BANKA_HAREKET_EKLE With {
            .StartPosition = FormStartPosition.CenterScreen,
            .Owner = Me,
            .ShowInTaskbar = False
            }
        Dim Sonuc = Banka_Hareket_Sec.ShowDialog
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        Banka_Hareket_Sec.Dispose()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewColumnEventArgs)
        ' While BANKA_HAREKET_GUNCELLE_IZIN is false, a double-click does nothing.
        If BANKA_HAREKET_GUNCELLE_IZIN Then
            Dim Panel4_BANKA_HAREKETLER_detay As New BANKA_HAREKET_EKLE With {
                .StartPosition = FormStartPosition.CenterScreen,
                .Owner = Me,
                .ShowInTaskbar = False,
                .Width = 692,
                .Height = 570
                }
            Dim Sonuc = Panel4_BANKA_HAREKETLER_detay.ShowDialog
            Panel4_BANKA_HAREKETLER_detay.Dispose()
        End If
    End Sub


End Class

End Namespace
