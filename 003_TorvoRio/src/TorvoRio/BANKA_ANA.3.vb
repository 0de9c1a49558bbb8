Namespace TorvoRio
Partial Public Class BANKA_ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Dim cfr As Cls_Banka
    'TABLARI ARAMA FONKİSYONLARI
#Region "TAB SAYFA ARAMA METODLARI TabBankaAra"
    Public Sub BANKA_ARA()
        Dim aramaMetni As String = Trim(TextBox_Ara.Text)
        ' This call with True and the one with False after the search surround it, so they must
        ' stay paired.
        SayfaDuzeniAyarla(Me, True)
        Dim ds = General.BosDataSet()
        ' The same search text is passed for all three search arguments, so one entry is matched
        ' against each of them.
        ds = Banka.BankaAra(BaglantiCumlesi, TextBox_Ara.Text, TextBox_Ara.Text, TextBox_Ara.Text)
        FormDuzeni.VadeRenklendir(Me, ds)
        SayfaDuzeniAyarla(Me, False)
    End Sub
#End Region
    'FORM FONKİSYONLARI
#Region "ARAMA KAYDETME SİLME TEMİZLEME İŞLEMLERİ"
    Private Sub Button_Ara_Click(e As Object, m As System.EventArgs)
        BANKA_ARA()
        Dim odak As Boolean = TextBox_Ara.Focus()
        ' Selecting the text lets the next entry replace the previous search term.
        TextBox_Ara.SelectAll()
    End Sub
    ''' <summary>
    ''' Deletion runs only after every check passes. If the first query returns rows, deletion is
    ''' refused. If it returns none and the second query does, the user must also answer Yes. A
    ''' final Yes is then still required.
    ''' </summary>
    Private Sub BankaSil_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Index = -1 Then Exit Sub
        ' An empty first cell means there is no bank id for CLng to read below.
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        If FormDurumu.SilmeKilitli Then
            MsgBox("", MsgBoxStyle.Information, Mesajlar.Baslik)
        Else
            Dim ds = General.BosDataSet()
            ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "" & AktifDonem & "")
            If ds.Tables(0).Rows.Count = 0 Then
                ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "" & AktifDonem & "")
                If ds.Tables(0).Rows.Count > 0 Then
                    If MsgBox("", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Mesajlar.Baslik) = MsgBoxResult.No Then Exit Sub
                End If
            Else
                MsgBox("", MsgBoxStyle.Information, Mesajlar.Baslik)
                Exit Sub
            End If
            If MsgBox("", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Mesajlar.Baslik) = MsgBoxResult.Yes Then
                Try
                    ' The record is read and logged before it is deleted, since afterwards it
                    ' could no longer be read for the log entry.
                    SilinenKayit = KayitBilgisiAl(CLng(DataGridView_Banka.CurrentRow.Cells(0).Value), "", "")
                    IslemKaydet("", "", Class_KayitGoster.ISLEM_BILGI_ID.BANKA, LogTuru.Silme, SilinenKayit, Nothing, AyarlarGenel.KullaniciAdi)
                    VeriTabani.KayitSil(Baglanti, CLng(DataGridView_Banka.CurrentRow.Cells(0).Value), "")
                    ' This lookup runs after the bank row is deleted, using the id still held by
                    ' the grid's current row. The linked account row is removed only when one is
                    ' found.
                    ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "" & AktifDonem & "")
                    If ds.Tables(0).Rows.Count > 0 Then
                        Dim hesapId As Long = CLng(ds.Tables(0).Rows(0).Item(""))
                        VeriTabani.HesapKaydiSil(Baglanti, CStr(hesapId), "")
                    End If
                    ' All reads of the current row come before this point, because the search that
                    ' runs next refreshes the list.
                    Button_Ara.PerformClick()
                    MsgBox("", MsgBoxStyle.Information, Mesajlar.Baslik)
                    ListeleriYenile()
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub
    Private Sub BankaDevir_Click(e As Object, m As System.EventArgs)
        If FormDurumu.YeniKayit Then
            MsgBox("Yeni Kayıt Yapılmaktadır...", MsgBoxStyle.Information, Mesajlar.Baslik)
        Else
            ' The opening type is set before the shared default instance is shown.
            HareketAktarim.AcilisTuru = HareketAktarim.AcilisTurleri.Devir
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET.ShowDialog()
        End If
    End Sub
    Private Sub BankaKartiAc_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Index = -1 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        If FormDurumu.KayitModu Then
            MsgBox("Kayıt Modunda Hesap Planı Kartı Açılamaz...", MsgBoxStyle.Information, Mesajlar.Baslik)
        Else
            Dim ds = General.BosDataSet()
            ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "")
            If ds.Tables(0).Rows.Count = 0 Then
                MsgBox("", MsgBoxStyle.Information, Mesajlar.Baslik)
            Else
                cfr.KartiGoster(CLng(DataGridView_Banka.CurrentRow.Cells(0).Value), True, False)
            End If
        End If
    End Sub
    Private Sub IslemMenusu_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.CurrentRow.Index = -1 Then Exit Sub
        If AcikFormlar.KayitModu Then
            MsgBox("Kayıt Modunda Hesap Planı Kartı Açılamaz...", MsgBoxStyle.Information, Mesajlar.Baslik)
            Exit Sub
        End If
        If FormDurumu.HareketKaydi Then
            MsgBox("Yeni Kayıt Yapılmaktadır...", MsgBoxStyle.Information, Mesajlar.Baslik)
            Exit Sub
        End If
        ' The X value lines the menu's right edge up with the panel's right edge. The Y value
        ' reduces to minus the menu height. For example, a 300x40 panel and a 120x80 menu give
        ' (180, -80).
        OPR_Banka1.ShowIslem(MenuPanel, New Point(MenuPanel.Width - OPR_Banka1.Width, MenuPanel.Height - OPR_Banka1.Height - MenuPanel.Height))
        HareketAktarim.MenuSecimi = 1
        HareketAktarim.IslemTuru = HareketAktarim.IslemTurleri.Extre
    End Sub
    ''' <summary>
    ''' HesapKodu, HareketTipi and the title are all set before ShowDialog, so the shared dialog
    ''' already holds them when it opens. If no account row is found for the bank id, the dialog is
    ''' not opened.
    ''' </summary>
    Private Sub ParaCikisi_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = General.BosDataSet()
        ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            HareketAktarim.HesapKodu = CStr(ds.Tables(0).Rows(0).Item(""))
            HareketAktarim.HareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.BANKADAN_PARA_CIKISI
            My.Forms.BANKA_HAREKET.Label_Baslik.Text = IslemBasligi(Class_KayitGoster.ISLEM_BILGI_ID.BANKA)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET.ShowDialog()
        End If
    End Sub
    Private Sub BorcDekontu_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = General.BosDataSet()
        ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            HareketAktarim.HesapKodu = CStr(ds.Tables(0).Rows(0).Item(""))
            HareketAktarim.HareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.BANKADAN_PARA_CIKISI
            My.Forms.BANKA_HAREKET.Label_Baslik.Text = IslemBasligi(Class_KayitGoster.ISLEM_BILGI_ID.BANKA)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET.ShowDialog()
        End If
    End Sub
    Private Sub ParaGirisi_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = General.BosDataSet()
        ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            HareketAktarim.HesapKodu = CStr(ds.Tables(0).Rows(0).Item(""))
            HareketAktarim.HareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.BANKAYA_PARA_GIRISI
            My.Forms.BANKA_HAREKET.Label_Baslik.Text = IslemBasligi(Class_KayitGoster.ISLEM_BILGI_ID.BANKA)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET.ShowDialog()
        End If
    End Sub
    Private Sub OdemeCikisi_Click(e As Object, m As System.EventArgs)
        If DataGridView_Banka.Rows.Count = 0 Then Exit Sub
        If DataGridView_Banka.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = General.BosDataSet()
        ds = VeriTabani.SorguCalistir("" & CLng(DataGridView_Banka.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            HareketAktarim.HesapKodu = CStr(ds.Tables(0).Rows(0).Item(""))
            HareketAktarim.HareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.BANKADAN_PARA_CIKISI
            My.Forms.BANKA_HAREKET.Label_Baslik.Text = IslemBasligi(Class_KayitGoster.ISLEM_BILGI_ID.BANKA)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET.ShowDialog()
        End If
    End Sub
#End Region
End Class
End Namespace
