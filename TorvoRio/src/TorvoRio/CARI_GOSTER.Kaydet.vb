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

        Combo_Grup.Items.Clear()
        Combo_Grup.Items.Add("")

        Dim ds As New DataSet

        ds = str_mdlEllefen1.File_Access_Select_SQL("SELECT * FROM GRUPLAR")
        If ds.Tables(0).Rows.Count > 0 Then
            Cls_Cari.COMBO_CARI_DOLDUR(CLS_FORMLAMA, Combo_Grup, ds, "GRUP_ADI", True, False)
        End If

        ckr = False
        cks = False
        ckt = False
    End Sub

    Private Sub TextBox2_TextChanged(s As Object, k As EventArgs)

        If Text_Unvani.Text <> cku Then
            ckr = True
        Else
            ckr = False
        End If
    End Sub
    Private Sub TextBox1_TextChanged(s As Object, k As EventArgs)
        If Text_Kodu.Text <> ckv Then
            cks = True
        Else
            cks = False
        End If

    End Sub

    Private Sub TextBox3_TextChanged(s As Object, k As EventArgs)
        If Text_Bonus_Barkodu.Text <> ckw Then
            ckt = True
        Else
            ckt = False
        End If
    End Sub

    Private Sub btnSonraki_Click(s As Object, k As EventArgs)
        If My.Forms.CARI_ANA.DGV_CARI.CurrentRow.Index >= (My.Forms.CARI_ANA.DGV_CARI.Rows.Count - 1) Then
            Exit Sub
        End If

        My.Forms.CARI_ANA.DGV_CARI(0, My.Forms.CARI_ANA.DGV_CARI.CurrentRow.Index + 1).Selected = True

        ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = My.Forms.CARI_ANA.DGV_CARI.SelectedCells(0).Value
        Dim ds As New DataSet
        Dim kayit_sayisi As Integer

        Do
            ds = New DataSet
            ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("Iscari_id", CStr(ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID), "Iscari"))

            kayit_sayisi = ds.Tables(0).Rows.Count
            If kayit_sayisi = 0 Then Exit Sub
        Loop Until kayit_sayisi > 0

        Call Cls_Cari.SERVIS_ARAMA(CLS_CARI, ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID, False, False)

    End Sub
    Private Sub btnOnceki_Click(s As Object, k As EventArgs)

        If My.Forms.CARI_ANA.DGV_CARI.CurrentRow.Index < 1 Then
            Exit Sub
        End If

        My.Forms.CARI_ANA.DGV_CARI(0, My.Forms.CARI_ANA.DGV_CARI.CurrentRow.Index - 1).Selected = True

        ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = My.Forms.CARI_ANA.DGV_CARI.SelectedCells(0).Value
        Dim ds As New DataSet
        Dim kayit_sayisi As Integer

        Do
            ds = New DataSet
            ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("Iscari_id", CStr(ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID), "Iscari"))

            kayit_sayisi = ds.Tables(0).Rows.Count
            If kayit_sayisi = 0 Then Exit Sub
        Loop Until kayit_sayisi > 0

        Call Cls_Cari.SERVIS_ARAMA(CLS_CARI, ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID, False, False)


    End Sub

    Private Sub btnKaydet_Click(s As Object, k As EventArgs)
        Dim kod As String = Trim(Text_Kodu.Text)
        Dim unvan As String = Trim(Text_Unvani.Text)
        Dim vergi_no As String = Trim(Text_Bonus_Barkodu.Text)
        Dim ds As DataSet
        Dim pasif As Boolean

        If Text_Kodu.Text = "" Then
            MsgBox("Raporunuzu tamamlayınız. Yada rapor sekmesinde kapat düğmesiyle çıkınız.", MsgBoxStyle.Information, "Uyarı")
            Text_Kodu.Focus()
        ElseIf Text_Unvani.Text = "" Then
            MsgBox("Raporunuzu tamamlayınız. Yada rapor sekmesinde kapat düğmesiyle çıkınız.", MsgBoxStyle.Information, "Uyarı")
            Text_Unvani.Focus()
        Else
            ds = New DataSet

            If (cks) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCnt", Text_Kodu.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Servis Takiptekilerle ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    Text_Kodu.Focus()
                    Text_Kodu.SelectAll()
                    Exit Sub
                End If
            End If

            If (ckr) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCmdEx", Text_Unvani.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Tedarikçilerle ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    Text_Unvani.Focus()
                    Text_Unvani.SelectAll()
                    Exit Sub
                End If
            End If

            If (ckt) Then
                ds = New DataSet
                ds = str_mdlEllefen1.File_Access_Select_SQL(str_mdlEllefen1.SQL_CREATE_SELECT("SrcCntAs", Text_Bonus_Barkodu.Text, "Iscari"))
                If ds.Tables(0).Rows.Count > 0 Then

                    MsgBox("Takdir Aklar ile ilgili bir iş olduğundan silemezsiniz", MsgBoxStyle.Information, "Uyarı")
                    Text_Bonus_Barkodu.Focus()
                    Text_Bonus_Barkodu.SelectAll()
                    Exit Sub
                End If
            End If

            ISLEM_BILGI = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.CARI_GUNCELLE)
            Try
                ESKI_KAYIT = KAYIT_OKU(ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID, "Cari", "Id")
                ElleFen.SelectionLoader.IslemKaydet("Cari kaydı güncellendi", "Cari", Class_KayitGoster.ISLEM_BILGI_ID.CARI_GUNCELLE, ISLEM_TURU.GUNCELLEME, ESKI_KAYIT, Nothing, KULLANICI_ADI_SOYADI)
                If Option_Aktif.Checked Then pasif = True
                If Option_Pasif.Checked Then pasif = False
                If Text_Bonus_Yuzdesi.Text = "" And Text_Bonus_Barkodu.Text = "" Then Text_Bonus_Barkodu.Text = "0"
                CARI_ISLEM.CARI_GUNCELLE(ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID, "Cari", Text_Kodu.Text, Text_Unvani.Text, Text_Yetkili.Text, Combo_Grup.SelectedValue, Text_Telefon.Text, Text_Faks.Text, Text_Eposta.Text, Text_Adres.Text, Text_Il.Text, Text_Ilce.Text, Text_VergiNo.Text, Text_VergiDairesi.Text, "", pasif, Text_Bonus_Barkodu.Text, Text_Bonus_Yuzdesi.Text)
                My.Forms.CARI_ANA.BTN_SORGULA.PerformClick()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, PROGRAM_ADI)
                Exit Sub

            End Try

            MsgBox("Kayıt Silme İşlemi Tamamlandı! ", MsgBoxStyle.Information, PROGRAM_ADI)

            VERILERI_LISTELE()

            FORM_KAPAT(Me, True)
        End If

    End Sub

    Private Sub btnKodVer_Click(s As Object, k As EventArgs)
        Text_Kodu.Text = CARI_ISLEM.YeniKod()
        Dim odak As Boolean = Text_Yetkili.Focus()
    End Sub
    Private Sub TextBox5_Enter(s As Object, k As EventArgs)
        RowEnter(CLS_FORMLAMA, Text_Telefon, "Srv_No")
    End Sub

    Private Sub TextBox5_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(CLS_FORMLAMA, Text_Telefon, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub
    Private Sub TextBox3_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(CLS_FORMLAMA, Text_Bonus_Barkodu, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub
    Private Sub btnKapat_Click(s As Object, k As EventArgs)
        FORM_KAPAT(Me, True)
    End Sub
    Private Sub TextBox6_Enter(s As Object, k As EventArgs)
        RowEnter(CLS_FORMLAMA, Text_Faks, "Srv_No")
    End Sub

    Private Sub TextBox6_KeyPress(s As Object, k As KeyPressEventArgs)
        REV(CLS_FORMLAMA, Text_Faks, str_mdlEllefen1.GET_CONTROL_EVENT(s), k)
    End Sub

    Private Sub Label1_Click(s As Object, k As EventArgs)

    End Sub


End Class
End Namespace
