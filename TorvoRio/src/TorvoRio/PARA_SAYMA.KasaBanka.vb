Namespace TorvoRio
Partial Public Class PARA_SAYMA

    Private Sub MIKTAR_005_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_010_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_025_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_050_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_5_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_10_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_20_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_50_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_100_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    Private Sub MIKTAR_200_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SAYIM_TOPLA()
    End Sub

    ''' <summary>
    ''' Each count box times its coin or note value goes to its TOPLAM label; MIKTAR_TOPLAM gets the
    ''' number of pieces and TOPLAM_TOPLAM the sum. A box that holds no whole number counts as 0.
    ''' </summary>
    Friend Sub SAYIM_TOPLA()
        Dim Satirlar = {(MIKTAR_005, TOPLAM_005, 0.05D), (MIKTAR_010, TOPLAM_010, 0.1D), (MIKTAR_025, TOPLAM_025, 0.25D),
                        (MIKTAR_050, TOPLAM_050, 0.5D), (MIKTAR_1, TOPLAM_1, 1D), (MIKTAR_5, TOPLAM_5, 5D),
                        (MIKTAR_10, TOPLAM_10, 10D), (MIKTAR_20, TOPLAM_20, 20D), (MIKTAR_50, TOPLAM_50, 50D),
                        (MIKTAR_100, TOPLAM_100, 100D), (MIKTAR_200, TOPLAM_200, 200D)}
        Dim Adet As Long = 0
        Dim Toplam As Decimal = 0
        For Each Satir In Satirlar
            Dim Miktar As Long = 0
            Long.TryParse(Trim(Satir.Item1.Text), Miktar)
            Adet += Miktar
            Toplam += Miktar * Satir.Item3
            Satir.Item2.Text = FormatNumber(Miktar * Satir.Item3, 2)
        Next
        MIKTAR_TOPLAM.Text = CStr(Adet)
        TOPLAM_TOPLAM.Text = FormatNumber(Toplam, 2)
    End Sub

    ''' <summary>
    ''' Asks MESAJ in the program's own message window; True when the user confirms.
    ''' </summary>
    Private Function Ozel_Mesaj(ByVal MESAJ As String) As Boolean
        Using Pencere As New OZEL_MESAJ
            Pencere.Label1.Text = MESAJ
            Pencere.Button1.DialogResult = DialogResult.Yes
            Pencere.Button2.DialogResult = DialogResult.No
            Return Pencere.ShowDialog() = DialogResult.Yes
        End Using
    End Function

End Class
End Namespace
