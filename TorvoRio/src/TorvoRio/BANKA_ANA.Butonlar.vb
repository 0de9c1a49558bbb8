' Code-behind for a bank list form that searches bank cards into the DGV_BANKA grid, deletes the
' selected card after checks and confirmations, opens its card view, and launches the bank
' movement dialog. Every row action takes its ID from the first cell of the grid's current row and
' is gated by FormDurumu flags. The movement handlers pass their choice through shared
' ElleFen.ConfigOptions and HareketAktarim values, which are set before BANKA_HAREKET_EKLE is
' shown modally.
Namespace TorvoRio
Partial Public Class BANKA_ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Dim cfr As Cls_Banka
    'TABLARI ARAMA FONKİSYONLARI
#Region "TAB SAYFA ARAMA METODLARI TabBankaAra"
    ''' <summary>
    ''' Locks the form with FormKilitle(Me, True), passes the user token and the search box text to
    ''' Banka.BankaAra, loads the result into the grid, then unlocks the form.
    ''' </summary>
    Public Sub BANKA_ARA()
        Dim aramaMetni As String = Trim(TEXT1.Text)
        ElleFen.SelectionLoader.FormKilitle(Me, True)
        Dim ds = BOS_DATASET()
        ds = Banka.BankaAra(ElleFen.SelectionLoader.userDataToken, TEXT1.Text, TEXT1.Text, TEXT1.Text)
        BANKA_SORGU_LISTESI_YUKLE(ds)
        ElleFen.SelectionLoader.FormKilitle(Me, False)
    End Sub
#End Region
    'FORM FONKİSYONLARI
#Region "ARAMA KAYDETME SİLME TEMİZLEME İŞLEMLERİ"
    ''' <summary>
    ''' After the search, focus returns to the search box with its text selected, so the next term
    ''' replaces the old one.
    ''' </summary>
    Private Sub Button_Ara_Click(e As Object, m As System.EventArgs) Handles BTN_SORGULA.Click
        BANKA_ARA()
        Dim odak As Boolean = TEXT1.Focus()
        TEXT1.SelectAll()
    End Sub
    Private Sub BankaSil_Click(e As Object, m As System.EventArgs) Handles BTN_SIL.Click
        ' Stops silently when the grid is empty, when no row is current, or when the ID cell is
        ' blank.
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Index = -1 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        If FormDurumu.SilmeKilitli Then
            MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
        Else
            Dim ds = BOS_DATASET()
            ' Two queries keyed by the row ID and CALISMA_YILI decide the path. If the first
            ' returns rows, deletion is refused. If it is empty and the second returns rows, an
            ' extra Yes/No is asked. Example: 0 rows and then 2 rows gives two prompts, and both
            ' need Yes to delete.
            ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "" & CALISMA_YILI & "")
            If ds.Tables(0).Rows.Count = 0 Then
                ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "" & CALISMA_YILI & "")
                If ds.Tables(0).Rows.Count > 0 Then
                    If MsgBox("", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, PROGRAM_ADI) = MsgBoxResult.No Then Exit Sub
                End If
            Else
                MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
                Exit Sub
            End If
            If MsgBox("", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, PROGRAM_ADI) = MsgBoxResult.Yes Then
                Try
                    ' The record number is fetched and logged with LogTuru.Silme before
                    ' BANKA_KARTI_SIL runs. Any exception in this block jumps to the Catch and
                    ' skips the remaining steps.
                    SILINEN_KAYIT = ElleFen.SelectionLoader.SonNumaraGetir(CLng(DGV_BANKA.CurrentRow.Cells(0).Value), "", "")
                    ElleFen.SelectionLoader.IslemKaydet("", "", Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle, LogTuru.Silme, SILINEN_KAYIT, Nothing, KULLANICI_ADI_SOYADI)
                    ElleFen.SelectionLoader.dok.BANKA_KARTI_SIL(CLng(DGV_BANKA.CurrentRow.Cells(0).Value), "")
                    ' A follow-up query by the same ID picks a value from its first row and passes
                    ' it as text to BANKA_HAREKET_SIL. When the query is empty, that step is
                    ' skipped.
                    ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "" & CALISMA_YILI & "")
                    If ds.Tables(0).Rows.Count > 0 Then
                        Dim hesapId As Long = CLng(ds.Tables(0).Rows(0).Item(""))
                        ElleFen.SelectionLoader.dok.BANKA_HAREKET_SIL(CStr(hesapId), "")
                    End If
                    ' Clicking the search button runs BANKA_ARA again, which reloads the grid
                    ' after the deletion. ListeleriYenile then runs after the success message.
                    BTN_SORGULA.PerformClick()
                    MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
                    ListeleriYenile()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, PROGRAM_ADI)
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' When FormDurumu.YeniKayit is set, this only shows a message. Otherwise it sets
    ''' HareketAktarim.AcilisTuru to Devir before the modal movement dialog opens.
    ''' </summary>
    Private Sub BankaDevir_Click(e As Object, m As System.EventArgs)
        If FormDurumu.YeniKayit Then
            MsgBox("Yeni Kayıt Yapılmaktadır...", MsgBoxStyle.Information, PROGRAM_ADI)
        Else
            HareketAktarim.AcilisTuru = HareketAktarim.AcilisTurleri.Devir
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET_EKLE.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same row guards as deletion. KayitModu blocks opening the card. The card is shown
    ''' only when the existence query for the ID returns at least one row.
    ''' </summary>
    Private Sub BankaKartiAc_Click(e As Object, m As System.EventArgs) Handles BTN_GOSTER.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Index = -1 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        If FormDurumu.KayitModu Then
            MsgBox("Kayıt Modunda Hesap Planı Kartı Açılamaz...", MsgBoxStyle.Information, PROGRAM_ADI)
        Else
            Dim ds = BOS_DATASET()
            ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "")
            If ds.Tables(0).Rows.Count = 0 Then
                MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
            Else
                Banka.BANKA_KART_BILGILERI_GOSTER(CLng(DGV_BANKA.CurrentRow.Cells(0).Value), True, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' KayitModu and HareketKaydi each block the menu with their own message.
    ''' </summary>
    Private Sub IslemMenusu_Click(e As Object, m As System.EventArgs) Handles Button_IslemYap.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Index = -1 Then Exit Sub
        If FormDurumu.KayitModu Then
            MsgBox("Kayıt Modunda Hesap Planı Kartı Açılamaz...", MsgBoxStyle.Information, PROGRAM_ADI)
            Exit Sub
        End If
        If FormDurumu.HareketKaydi Then
            MsgBox("Yeni Kayıt Yapılmaktadır...", MsgBoxStyle.Information, PROGRAM_ADI)
            Exit Sub
        End If
        ' The point is relative to the button. X is button width minus menu width, which
        ' right-aligns the two. Y simplifies to minus the menu height, so the menu sits just above
        ' the button. Example: a 100x30 button and a 150x80 menu give (-50, -80).
        ContextMenuStrip3.Show(Button_IslemYap, New Point(Button_IslemYap.Width - ContextMenuStrip3.Width, Button_IslemYap.Height - ContextMenuStrip3.Height - Button_IslemYap.Height))
        ' ContextMenuStrip.Show does not block, so these values are set while the menu is already
        ' open.
        HareketAktarim.MenuSecimi = 1
        HareketAktarim.IslemTuru = HareketAktarim.IslemTurleri.Extre
    End Sub
    ''' <summary>
    ''' This and the next three handlers share one pattern. Each queries by the row ID, stores a
    ''' first-row value in ConfigOptions.bym and a movement type in SeciliBankaHareketTipi, sets the
    ''' dialog's label, then shows it modally. Unlike deletion, they skip the CurrentRow.Index
    ''' check.
    ''' </summary>
    Private Sub ParaCikisi_Click(e As Object, m As System.EventArgs) Handles MenuButton_KasaBankadanCekilen.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = BOS_DATASET()
        ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            ElleFen.ConfigOptions.bym = CStr(ds.Tables(0).Rows(0).Item(""))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
            My.Forms.BANKA_HAREKET_EKLE.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET_EKLE.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' This sets the same movement type, Bankadan_Cekilen, as the withdrawal handler above.
    ''' </summary>
    Private Sub BorcDekontu_Click(e As Object, m As System.EventArgs) Handles MenuButton_CariGonderilenHavale.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = BOS_DATASET()
        ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            ElleFen.ConfigOptions.bym = CStr(ds.Tables(0).Rows(0).Item(""))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
            My.Forms.BANKA_HAREKET_EKLE.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET_EKLE.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' This is the only handler here that selects Bankaya_Yatirilan.
    ''' </summary>
    Private Sub ParaGirisi_Click(e As Object, m As System.EventArgs) Handles MenuButton_KasaBankayaYatirilan.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = BOS_DATASET()
        ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            ElleFen.ConfigOptions.bym = CStr(ds.Tables(0).Rows(0).Item(""))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.Bankaya_Yatirilan
            My.Forms.BANKA_HAREKET_EKLE.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET_EKLE.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' This also selects Bankadan_Cekilen, with the same bym and label steps as the others.
    ''' </summary>
    Private Sub OdemeCikisi_Click(e As Object, m As System.EventArgs) Handles MenuButton_GenelGiderEkle.Click
        If DGV_BANKA.Rows.Count = 0 Then Exit Sub
        If DGV_BANKA.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        Dim ds = BOS_DATASET()
        ds = ElleFen.SorguDataSet("" & CLng(DGV_BANKA.CurrentRow.Cells(0).Value) & "")
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("", MsgBoxStyle.Information, "")
        Else
            ElleFen.ConfigOptions.bym = CStr(ds.Tables(0).Rows(0).Item(""))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
            My.Forms.BANKA_HAREKET_EKLE.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle)
            Dim dr As DialogResult = My.Forms.BANKA_HAREKET_EKLE.ShowDialog()
        End If
    End Sub
#End Region
End Class
End Namespace
