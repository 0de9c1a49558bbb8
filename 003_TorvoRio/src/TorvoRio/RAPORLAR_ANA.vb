Namespace TorvoRio
Public Class RAPORLAR_ANA
    ''' <summary>
    ''' This single Class_Raporlar instance both fills the report page and reports which kind is
    ''' loaded. The tree, view and print handlers all depend on that shared state.
    ''' </summary>
    Friend raporclas As Class_Raporlar = New Class_Raporlar
    Dim panelefekt As New PanelEfekt

    Private Enum DialogOptions
        Yok = 0
        Firma_Rapor_Formu_Olustur = 1
    End Enum

    Private _modalFormOptions As DialogOptions
    ''' <summary>
    ''' Panel1 holds the report tree. Yok restores the 250-pixel width set in the designer, and
    ''' Firma_Rapor_Formu_Olustur collapses it to 0 so Panel_Mdi, docked Fill, takes the freed
    ''' width. The width is applied on every set, even when the value does not change.
    ''' </summary>
    Private Property ModalFormOptions As DialogOptions
        Get
            Return _modalFormOptions
        End Get
        Set(ByVal value As DialogOptions)
            With Panel1
                Select Case value
                    Case DialogOptions.Yok
                        .Width = 250
                    Case DialogOptions.Firma_Rapor_Formu_Olustur
                        .Width = 0
                End Select
                _modalFormOptions = value
            End With
        End Set
    End Property

    ''' <summary>
    ''' Switches between the two panel states. The enum has only these two members, so every click
    ''' flips the tree panel open or closed.
    ''' </summary>
    Private Sub BTN_MENU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_MENU.Click
        If ModalFormOptions = DialogOptions.Yok Then
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        ElseIf ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur Then
            ModalFormOptions = DialogOptions.Yok
        End If
    End Sub

    ''' <summary>
    ''' Re-enables the same nine main-window toolbar buttons that Load disables. Both lists must be
    ''' kept in step, or buttons stay disabled after this screen closes.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        With FormDizayn
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Yeni)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Kaydet)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Duzenle)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Sil)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Ara)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Yazdir)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Onceki)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Sonraki)
            .Buton_Aktif(MDIForm1, MDIForm1.Btn_Yenile)
        End With
        ' Closes every form hosted in Panel_Mdi together with this screen.
        For Each frm As Form In Panel_Mdi.Controls
            frm.Close()
        Next
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Form_Ayarla runs before the page is filled. The page starts with the _RAPOR kind, which the
    ''' print handler treats as no report selected.
    ''' </summary>
    Private Sub RAPORLAR_ANA_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim SERVER As New DataSet 'yeni DataSet tanımlayalım
        Form_Ayarla(Me, False)
        raporclas.Genel_Rapor_Sayfa_Doldur(SERVER, Class_Raporlar.RAPOR_TURU._RAPOR) 'Kart rapor yüklendi
        With FormDizayn
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Yeni)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Kaydet)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Duzenle)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Sil)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Ara)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Yazdir)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Onceki)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Sonraki)
            .Buton_Pasif(MDIForm1, MDIForm1.Btn_Yenile)
        End With
        ' Ends in Yok so the tree panel opens at full width.
        ModalFormOptions = DialogOptions.Yok
    End Sub

    ''' <summary>
    ''' Opens the filter dialog that matches the loaded report kind. The selection flag is set to
    ''' Rapor before ShowDialog, so the dialog opens in report mode. Gun_Sonu_Raporu opens no
    ''' dialog, and kinds not listed here, including _RAPOR, do nothing.
    ''' </summary>
    Private Sub Button_Goruntule_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        Select Case raporclas.Sayfa_Yukle(Nothing) 'sayfa türüne göre yükleyelim datayı
            Case Class_Raporlar.RAPOR_TURU.Cari_Kart_Raporu
                Form_CariRapor.RaporSecimi = Form_CariRapor.Secim.Rapor
                Dim ac As DialogResult = Form_CariRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Kasa_Hareketler_Raporu
                Dim ac As DialogResult = Form_KasaRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Gun_Sonu_Raporu
            Case Class_Raporlar.RAPOR_TURU.Banka_Hareket_Raporu
                ' Form_BankaRapor serves both bank reports. The movement report sets HareketSecimi
                ' and the card report sets KartSecimi.
                Form_BankaRapor.HareketSecimi = Form_BankaRapor.HareketSecim.Rapor
                Dim ac As DialogResult = Form_BankaRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Banka_Kart_Raporu
                Form_BankaRapor.KartSecimi = Form_BankaRapor.KartSecim.Rapor
                Dim ac As DialogResult = Form_BankaRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Cek_Senet_Raporu
                Dim ac As DialogResult = Form_CekSenetRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Fatura_Hareketler_Raporu
                Form_FaturaRapor.RaporSecimi = Form_FaturaRapor.Secim.Rapor
                Dim ac As DialogResult = Form_FaturaRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Irsaliye_Hareketler_Raporu
                Form_IrsaliyeRapor.RaporSecimi = Form_IrsaliyeRapor.Secim.Rapor
                Dim ac As DialogResult = Form_IrsaliyeRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Stok_Kart_Raporu
                ' Form_StokRapor likewise serves both stock reports, through KartSecimi and
                ' HareketSecimi.
                Form_StokRapor.KartSecimi = Form_StokRapor.KartSecim.Rapor
                Dim ac As DialogResult = Form_StokRapor.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.Stok_Hareketler_Raporu
                Form_StokRapor.HareketSecimi = Form_StokRapor.HareketSecim.Rapor
                Dim ac As DialogResult = Form_StokRapor.ShowDialog()
        End Select
    End Sub

    Private Sub MenuButton_Goruntule_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuButton_Goruntule.Click
    End Sub

    ''' <summary>
    ''' Sayfa_Yukle(Nothing) returns the kind currently loaded. While it is still _RAPOR, a warning
    ''' is shown and printing is skipped.
    ''' </summary>
    Private Sub ButtonYazdir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_YAZDIR.Click
        Dim tur As Class_Raporlar.RAPOR_TURU = raporclas.Sayfa_Yukle(Nothing)
        If tur = Class_Raporlar.RAPOR_TURU._RAPOR Then
            Uyari.RaporSecilmedi.Goster()
            Exit Sub
        End If
        RaporYazici.Yazdir()
    End Sub

    ''' <summary>
    ''' Each branch checks the matching VeriDurumu flag first. When there is no data, it shows an
    ''' exclamation box and leaves the page and the panel width as they are. Otherwise it loads the
    ''' report kind and collapses the tree panel.
    ''' </summary>
    Private Sub ComboBoxlarıDoldur(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim SERVER As New DataSet 'yeni DataSet tanımlayalım
        If TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Cari_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Cari_Hareketler_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Cari_Kart_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.KasaKayitVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Kasa_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.KasaKayitVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Kasa_Hareketler_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Banka_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Banka_Hareket_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Banka_Kart_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.FaturaVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Fatura_Hareketler_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.FaturaVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Irsaliye_Hareketler_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            ' This branch loads nothing and leaves the layout unchanged.
            Exit Sub
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CekSenetVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Cek_Senet_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.StokKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Stok_Kart_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.StokKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                ' The state is reset to Yok first, so the tree panel goes back to 250 pixels
                ' before this report loads and is then collapsed again.
                ModalFormOptions = DialogOptions.Yok
                SERVER = VeriTabani.Tablo_Sec("")
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Stok_Hareketler_Raporu)
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            ' The end-of-day report loads without any data check.
            raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Gun_Sonu_Raporu)
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.HizliRaporVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Hizli_Rapor)
                ' ShowDialog on a form that is already visible throws InvalidOperationException,
                ' so the dialog only opens when Form_HizliRapor is not already shown.
                If Form_HizliRapor.Visible = False Then
                    Dim ac As DialogResult = Form_HizliRapor.ShowDialog()
                End If
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            ' The profit analysis also loads without a data check.
            raporclas.Genel_Rapor_Sayfa_Doldur(Nothing, Class_Raporlar.RAPOR_TURU.Kar_Zarar_Analizi)
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        End If
    End Sub

    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles TreeView1.Click
    End Sub

    Private Sub TreeView1_BeforeSelect(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles TreeView1.BeforeSelect
    End Sub
End Class
End Namespace
