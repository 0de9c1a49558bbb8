Imports System.Data.SqlClient
Imports System.Math
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class CARI_GOSTER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

    Private ckq As Class1
    Dim ckr As Boolean
    Dim cks As Boolean
    Dim ckt As Boolean

    Friend cku As String
    Friend ckv As String
    Friend ckw As String

    Dim ckx As Cls_Cari

    Private Sub CARI_GOSTER_Load(ByVal s As Object, ByVal k As System.EventArgs)
        FORMFEATURESHOW(Me, True)

        cmbcari.Items.Clear()
        cmbcari.Items.Add("")

        Dim ds As New DataSet

        ds = str_mdlEllefen1.File_Access_Select_SQL("SELECT * FROM GRUPLAR")
        If ds.Tables(0).Rows.Count > 0 Then
            Cls_Cari.COMBO_CARI_DOLDUR(ckq, cmbcari, ds, "GRUP_ADI", True, False)
        End If

        ckr = False
        cks = False
        ckt = False
    End Sub

    Private Sub TextBox2_TextChanged(s As Object, k As EventArgs)

        If TextBox2.Text <> cku Then
            ckr = True
        Else
            ckr = False
        End If
    End Sub
    Private Sub TextBox1_TextChanged(s As Object, k As EventArgs)
        If TextBox1.Text <> ckv Then
            cks = True
        Else
            cks = False
        End If

    End Sub

    Private Sub TextBox3_TextChanged(s As Object, k As EventArgs)
        If TextBox3.Text <> ckw Then
            ckt = True
        Else
            ckt = False
        End If
    End Sub

    Private Sub btnSonraki_Click(s As Object, k As EventArgs)
        If My.Forms.CARI_LISTE.DataGridView1.CurrentRow.Index >= (My.Forms.CARI_LISTE.DataGridView1.Rows.Count - 1) Then
            Exit Sub
        End If

        My.Forms.CARI_LISTE.DataGridView1(0, My.Forms.CARI_LISTE.DataGridView1.CurrentRow.Index + 1).Selected = True

        SECILI_CARI_ID = My.Forms.CARI_LISTE.DataGridView1.SelectedCells(0).Value
        Dim ds As New DataSet
        Dim kayit_sayisi As Integer

        Do
            ds = New DataSet
            ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("Iscari_id", CStr(SECILI_CARI_ID), "Iscari"))

            kayit_sayisi = ds.Tables(0).Rows.Count
        Loop Until kayit_sayisi > 0

        Call Cls_Cari.SERVIS_ARAMA(ckx, SECILI_CARI_ID, False, False)

    End Sub
    Private Sub btnOnceki_Click(s As Object, k As EventArgs)

        If My.Forms.CARI_LISTE.DataGridView1.CurrentRow.Index < 1 Then
            Exit Sub
        End If

        My.Forms.CARI_LISTE.DataGridView1(0, My.Forms.CARI_LISTE.DataGridView1.CurrentRow.Index - 1).Selected = True

        SECILI_CARI_ID = My.Forms.CARI_LISTE.DataGridView1.SelectedCells(0).Value
        Dim ds As New DataSet
        Dim kayit_sayisi As Integer

        Do
            ds = New DataSet
            ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("Iscari_id", CStr(SECILI_CARI_ID), "Iscari"))

            kayit_sayisi = ds.Tables(0).Rows.Count
        Loop Until kayit_sayisi > 0

        Call Cls_Cari.SERVIS_ARAMA(ckx, SECILI_CARI_ID, False, False)


    End Sub

    Private Sub btnKaydet_Click(s As Object, k As EventArgs)
        Dim kod As String = Trim(TextBox1.Text)
        Dim unvan As String = Trim(TextBox2.Text)
        Dim vergi_no As String = Trim(TextBox3.Text)
        Dim ds As DataSet
        Dim pasif As Boolean

        If TextBox1.Text = "" Then
            MsgBox("Raporunuzu tamamlayınız. Yada rapor sekmesinde kapat düğmesiyle çıkınız.", MsgBoxStyle.Information, "Uyarı")
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            MsgBox("Raporunuzu tamamlayınız. Yada rapor sekmesinde kapat düğmesiyle çıkınız.", MsgBoxStyle.Information, "Uyarı")
            TextBox2.Focus()
        Else
            ds = New DataSet

            If (cks) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCnt", TextBox1.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Servis Takiptekilerle ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
            End If

            If (ckr) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCmdEx", TextBox2.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Tedarikçilerle ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    TextBox2.Focus()
                    TextBox2.SelectAll()
                    Exit Sub
                End If
            End If

            If (ckt) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCntAs", TextBox3.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Takdir Aklar ile ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    TextBox3.Focus()
                    TextBox3.SelectAll()
                    Exit Sub
                End If
            End If

            ISLEM_BILGI = ISLEM_BILGI_GETIR(Class_KayitGoster.ISLEM_BILGI_ID.CARI_GUNCELLE)
            Try
                ESKI_KAYIT = KAYIT_OKU(SECILI_CARI_ID, "Cari", "Id")
                ISLEM_KAYDET("Cari kaydı güncellendi", "Cari", Class_KayitGoster.ISLEM_BILGI_ID.CARI_GUNCELLE, ISLEM_TURU.GUNCELLEME, ESKI_KAYIT, Nothing, KULLANICI_ADI)
                If CheckBox1.Checked Then pasif = True
                If CheckBox2.Checked Then pasif = True
                If TextBox13.Text = "" Then TextBox3.Text = "0"
                CARI_ISLEM.CARI_GUNCELLE(SECILI_CARI_ID, "Cari", TextBox1.Text, TextBox2.Text, TextBox4.Text, cmbcari.SelectedValue, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text, TextBox11.Text, TextBox12.Text, "", pasif, TextBox3.Text, TextBox13.Text)
                My.Forms.CARI_LISTE.btnYenile.PerformClick()
            Catch ex As Exception
                Exit Sub

            End Try

            MsgBox("Kayıt Silme İşlemi Tamamlandı! ", MsgBoxStyle.Information, PROGRAM_ADI)

            VERILERI_LISTELE()

            FORM_KAPAT(Me, True)
        End If

    End Sub

    Private Sub btnKodVer_Click(s As Object, k As EventArgs)
        TextBox1.Text = CARI_ISLEM.YeniKod()
        Dim odak As Boolean = TextBox4.Focus()
    End Sub
    Private Sub TextBox5_Enter(s As Object, k As EventArgs)
        RowEnter(ckq, TextBox5, "Srv_No")
    End Sub

    Private Sub TextBox5_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(ckq, TextBox5, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub
    Private Sub TextBox3_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(ckq, TextBox3, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub
    Private Sub btnKapat_Click(s As Object, k As EventArgs)
        FORM_KAPAT(Me, True)
    End Sub
    Private Sub TextBox6_Enter(s As Object, k As EventArgs)
        RowEnter(ckq, TextBox6, "Srv_No")
    End Sub

    Private Sub TextBox6_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(ckq, TextBox6, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub

    Private Sub Label1_Click(s As Object, k As EventArgs)

    End Sub


End Class
End Namespace
