Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
''' <summary>
''' The users of the company and working year in use (KULLANICILAR) and their rights: each check box of
''' the form is saved into the column of its own name, where KULLANICILAR has one.
''' </summary>
Partial Public Class KULLANICI_HESAPLARI

    Private Function KOMUT(ByVal SORGU As String) As FbCommand
        Return New FbCommand(SORGU, ElleFen.Baglanti.SqlCon)
    End Function

    Private Function TABLO_DOLDUR(ByVal KOMUTU As FbCommand) As DataTable
        TABLO_DOLDUR = New DataTable
        Using ADAPTOR As New FbDataAdapter(KOMUTU)
            ADAPTOR.Fill(TABLO_DOLDUR)
        End Using
    End Function

    ''' <summary>
    ''' The rights check boxes whose names are columns of KULLANICILAR.
    ''' </summary>
    Private Function YETKI_KUTULARI() As List(Of CheckBox)
        Dim KOLONLAR As DataColumnCollection = TABLO_DOLDUR(KOMUT("SELECT FIRST 0 * FROM KULLANICILAR")).Columns
        Return TabControl1.TabPages.Cast(Of TabPage).SelectMany(Function(SAYFA) SAYFA.Controls(0).Controls.OfType(Of CheckBox)) _
            .Where(Function(KUTU) KOLONLAR.Contains(KUTU.Name)).ToList()
    End Function

    Private Sub KULLANICILARI_YUKLE()
        Dim SORGU As FbCommand = KOMUT("SELECT ID, KULLANICI_ADI FROM KULLANICILAR WHERE FIRMA_ID = @FIRMA AND CALISMA_YILI = @YIL ORDER BY KULLANICI_ADI")
        SORGU.Parameters.AddWithValue("@FIRMA", FIRMA_ID)
        SORGU.Parameters.AddWithValue("@YIL", CALISMA_YILI)
        DataGridView1.Rows.Clear()
        For Each SATIR As DataRow In TABLO_DOLDUR(SORGU).Rows
            DataGridView1.Rows.Add(SATIR("ID"), SATIR("KULLANICI_ADI"))
        Next
    End Sub

    Private Sub KULLANICI_GOSTER(ByVal ID As Long)
        Dim SORGU As FbCommand = KOMUT("SELECT * FROM KULLANICILAR WHERE ID = @ID")
        SORGU.Parameters.AddWithValue("@ID", ID)
        Dim TABLO As DataTable = TABLO_DOLDUR(SORGU)
        If TABLO.Rows.Count = 0 Then Exit Sub
        KullaniciId = ID
        YeniKayit = False
        Text_KullaniciAdi.Text = TABLO.Rows(0)("KULLANICI_ADI").ToString
        Text_KullaniciSifre.Text = TABLO.Rows(0)("KULLANICI_SIFRE").ToString
        For Each KUTU As CheckBox In YETKI_KUTULARI()
            KUTU.Checked = Not IsDBNull(TABLO.Rows(0)(KUTU.Name)) AndAlso CInt(TABLO.Rows(0)(KUTU.Name)) <> 0
        Next
    End Sub

    Private Sub KAYDET()
        Dim KUTULAR As List(Of CheckBox) = YETKI_KUTULARI()
        Dim SORGU As FbCommand
        If YeniKayit Then
            SORGU = KOMUT("INSERT INTO KULLANICILAR (KULLANICI_ADI, KULLANICI_SIFRE, FIRMA_ID, CALISMA_YILI" & String.Concat(KUTULAR.Select(Function(K) ", " & K.Name)) &
                          ") VALUES (@AD, @SIFRE, @FIRMA, @YIL" & String.Concat(KUTULAR.Select(Function(K) ", @" & K.Name)) & ")")
            SORGU.Parameters.AddWithValue("@FIRMA", FIRMA_ID)
            SORGU.Parameters.AddWithValue("@YIL", CALISMA_YILI)
        Else
            SORGU = KOMUT("UPDATE KULLANICILAR SET KULLANICI_ADI = @AD, KULLANICI_SIFRE = @SIFRE" & String.Concat(KUTULAR.Select(Function(K) ", " & K.Name & " = @" & K.Name)) &
                          " WHERE ID = @ID")
            SORGU.Parameters.AddWithValue("@ID", KullaniciId)
        End If
        SORGU.Parameters.AddWithValue("@AD", Text_KullaniciAdi.Text)
        SORGU.Parameters.AddWithValue("@SIFRE", Text_KullaniciSifre.Text)
        For Each KUTU As CheckBox In KUTULAR
            SORGU.Parameters.AddWithValue("@" & KUTU.Name, If(KUTU.Checked, 1, 0))
        Next
        SORGU.Connection.Open()
        Try
            SORGU.ExecuteNonQuery()
        Finally
            SORGU.Connection.Close()
        End Try
        YeniKayit = False
        KULLANICILARI_YUKLE()
    End Sub

    Private Sub ClearContext(ByVal sender As Object, ByVal e As EventArgs)
        KULLANICILARI_YUKLE()
    End Sub

    Private Sub SplitMenu(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub SplitMenu(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow IsNot Nothing Then KULLANICI_GOSTER(CLng(DataGridView1.CurrentRow.Cells(0).Value))
    End Sub

    Private Sub BTN_EKLE_Click(sender As Object, e As EventArgs) Handles BTN_EKLE.Click
        YeniKayit = True
        KullaniciId = 0
        Text_KullaniciAdi.Clear()
        Text_KullaniciSifre.Clear()
        For Each KUTU As CheckBox In YETKI_KUTULARI()
            KUTU.Checked = False
        Next
        Text_KullaniciAdi.Focus()
    End Sub

    Private Sub BTN_SIL_Click(sender As Object, e As EventArgs) Handles BTN_SIL.Click
        If YeniKayit OrElse KullaniciId = 0 Then Exit Sub
        If MsgBox("Seçili kullanıcı silinsin mi?", MsgBoxStyle.YesNo, DEFAULT_BASLIK) = MsgBoxResult.No Then Exit Sub
        Dim SORGU As FbCommand = KOMUT("DELETE FROM KULLANICILAR WHERE ID = @ID")
        SORGU.Parameters.AddWithValue("@ID", KullaniciId)
        SORGU.Connection.Open()
        Try
            SORGU.ExecuteNonQuery()
        Finally
            SORGU.Connection.Close()
        End Try
        KullaniciId = 0
        KULLANICILARI_YUKLE()
    End Sub

    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        KAYDET()
    End Sub

    Private Sub BTN_OK_Click(sender As Object, e As EventArgs) Handles BTN_OK.Click
        KAYDET()
        Me.Close()
    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Close()
    End Sub

End Class
End Namespace
