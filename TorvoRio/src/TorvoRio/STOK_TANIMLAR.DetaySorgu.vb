' Double-clicking certain columns of DataGridView1 builds a query for the selected stock into the
' shared use_ol string and then hands it to AktarToolstrip0_Click to run. Both double-click
' handlers follow the same order: Mali_Yil_Kontrolu first, then the Ac_Kapa gate, then F_Degerler.
' Key, load, dispose and label handlers route to other form helpers.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports FirebirdSql.Data.FirebirdClient
Imports System.Drawing.Text
Imports FastReport
Imports System.Drawing.Printing
Imports System.Threading
Imports TorvoRio.LANGUAGE
Namespace TorvoRio
Partial Public Class STOK_TANIMLAR
    Inherits System.Windows.Forms.Form


    Private Sub DataGridView1_DetayCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        Mali_Yil_Kontrolu()
        ' The current row's Kart_Adı is passed to Ac_Kapa, and a result of 2 ends the handler
        ' before any query is built.
        If Ac_Kapa(Ana_Sayfa.DENEMETicariMenu, DataGridView1.CurrentRow.Cells("Kart_Adı").Value) = 2 Then Exit Sub
        If F_Degerler(DataGridView1) = False Then Exit Sub
        If e.ColumnIndex = 16 Then

            ' Single quotes in the stock code are doubled so the value stays inside the SQL
            ' literal, e.g. O'K becomes 'O''K'.
            use_ol = "SELECT *  FROM DepoTanım_Sorgu('" & Replace(Ana_Sayfa.DENEMEStok_Kodu, "'", "''") & "') order by Kart_Adı asc" : AktarToolstrip0_Click(sender, e)
        ElseIf e.ColumnIndex = 17 Then

            use_ol = "SELECT *  FROM OzelKod_Sorgu('" & Replace(Ana_Sayfa.DENEMEStok_Kodu, "'", "''") & "') order by OzelKodAdı asc" : AktarToolstrip0_Click(sender, e)

        ElseIf e.ColumnIndex = 18 Then

            use_ol = "SELECT *  FROM Karekod_Sorgu('" & Replace(Ana_Sayfa.DENEMEStok_Kodu, "'", "''") & "') order by Varyasyon asc" : AktarToolstrip0_Click(sender, e)

        End If
    End Sub


    Private Sub DataGridView1_FiyatCellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        Mali_Yil_Kontrolu()
        If Ac_Kapa(Ana_Sayfa.DENEMETicariMenu, DataGridView1.CurrentRow.Cells("Kart_Adı").Value) = 2 Then Exit Sub
        If F_Degerler(DataGridView1) = False Then Exit Sub
        If e.ColumnIndex = 13 Then

            ' Only this branch clears ReadOnly, so the grid stays editable after prices load.
            DataGridView1.ReadOnly = False
            use_ol = "SELECT *  FROM Fiyatlar WHERE (((Fiyatlar.Stok_Kodu)='" & Replace(Ana_Sayfa.DENEMEStok_Kodu, "'", "''") & "')) order by Fiyatlar.Fiyat_No asc" : AktarToolstrip0_Click(sender, e)
        ElseIf e.ColumnIndex = 10 Then

            use_ol = "SELECT *  FROM Ambar_Fis_Sorgu('" & Replace(Ana_Sayfa.DENEMEStok_Kodu, "'", "''") & "') order by Fis_Tarihi asc" : AktarToolstrip0_Click(sender, e)


        End If


    End Sub

    Private Sub STOK_TANIMLAR_Load(sender As Object, e As EventArgs)
        Mali_Yil_Kontrolu()
    End Sub
    Private Sub DataGridView38_KeyDown(sender As Object, e As KeyEventArgs)
        ' Delete and Enter are checked separately against the Make_Key result.
        If Make_Key(e) = Keys.Delete Then Yildizli_Sil(sender)
        If Make_Key(e) = Keys.Enter Then
            ' Enter in column 3 acts like Delete, and any other column goes to Kargo_Sonra.
            If DataGridView38.CurrentCell.ColumnIndex = 3 Then
                Yildizli_Sil(sender)
            Else
                Kargo_Sonra(DataGridView38)
            End If
        End If
    End Sub


    Private Sub STOK_TANIMLAR_Disposed(sender As Object, e As EventArgs)
        ' The flag is True only when Button11 is drawn in DarkRed.
        Yildiz_Kapat(Me, Button11.ForeColor = Color.DarkRed)
    End Sub

    Private Sub LABEL10_Click(sender As Object, e As EventArgs)

        If Ac_Kapa(Ana_Sayfa.DENEMETicariMenu, LBL24.Text) = 2 Then Exit Sub
        With FIRSAT_MERKEZI

            ' The customer code is reset to "0" before the label text is copied in.
            .LBL_CARI_KODU.Text = "0"
            .TextBox8.Text = LABEL5.Text
            .TextBox12.Focus()
            .TextBox12.Text = "Yeni Firsat"
        End With
    End Sub

End Class
End Namespace
