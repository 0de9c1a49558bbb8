' Hosts the report selection screen: a tree of report kinds, a collapsible side panel and buttons
' that open or print the chosen report. Choosing a tree node checks a VeriDurumu flag for that
' kind of data and warns if it is off. Otherwise it stores a report type in raporclas.RAPOR_DIZAYN
' and collapses Panel1. The view and print buttons later read that stored type to decide which
' dialog to open, or whether printing may go ahead. Loading disables nine toolbar buttons on the
' ANA form and closing re-enables the same nine, so the two lists must stay paired.
Namespace TorvoRio
Public Class RAPORLAR_ANA
    ''' <summary>
    ''' Report state shared by every handler here: the type written by the tree handler is the one
    ''' the view and print buttons read back through RAPOR_DIZAYN.
    ''' </summary>
    Friend raporclas As Class_Raporlar = New Class_Raporlar
    Dim panelefekt As New PanelEfekt

    ''' <summary>
    ''' Two panel states, and the setter and the menu toggle below handle exactly these two values.
    ''' </summary>
    Private Enum DialogOptions
        Yok = 0
        Firma_Rapor_Formu_Olustur = 1
    End Enum

    Private _modalFormOptions As DialogOptions
    ''' <summary>
    ''' Setting the value also resizes Panel1: Yok opens it to 250 pixels wide and
    ''' Firma_Rapor_Formu_Olustur collapses it to 0. The width is reassigned on every set, even when
    ''' the new value equals the current one.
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
    ''' Toggles the side panel through the property: from Yok (width 250) to
    ''' Firma_Rapor_Formu_Olustur (width 0), and back again on the next click.
    ''' </summary>
    Private Sub BTN_MENU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_MENU.Click
        If ModalFormOptions = DialogOptions.Yok Then
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        ElseIf ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur Then
            ModalFormOptions = DialogOptions.Yok
        End If
    End Sub

    ''' <summary>
    ''' Undoes the load step by re-enabling the same nine ANA toolbar buttons that RAPORLAR_ANA_Load
    ''' disabled. It then closes every form hosted in Panel_Mdi and hides this form.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        With ElleFen.SelectionLoader.dor
            .Buton_Aktif(ANA, ANA.Btn_Yeni)
            .Buton_Aktif(ANA, ANA.Btn_Kaydet)
            .Buton_Aktif(ANA, ANA.Btn_Duzenle)
            .Buton_Aktif(ANA, ANA.Btn_Sil)
            .Buton_Aktif(ANA, ANA.Btn_Ara)
            .Buton_Aktif(ANA, ANA.Btn_Yazdir)
            .Buton_Aktif(ANA, ANA.Btn_Onceki)
            .Buton_Aktif(ANA, ANA.Btn_Sonraki)
            .Buton_Aktif(ANA, ANA.Btn_Yenile)
        End With
        ' The hosted controls are copied into an array first, because closing a hosted form can
        ' remove it from Panel_Mdi.Controls, and changing a collection while enumerating it raises
        ' an error. With two hosted forms, Count - 1 = 1 declares a two-slot array.
        Dim hosted(Panel_Mdi.Controls.Count - 1) As Control
        Panel_Mdi.Controls.CopyTo(hosted, 0)
        For Each frm As Form In hosted
            frm.Close()
        Next
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Runs once on load. It applies the form effect, marks the report type as _RAPOR, disables
    ''' nine ANA toolbar buttons and opens the side panel.
    ''' </summary>
    Private Sub RAPORLAR_ANA_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim SERVER As New DataSet 'yeni DataSet tanımlayalım
        ElleFen.SelectionLoader.FormEfekt(Me, False)
        ' _RAPOR is the value ButtonYazdir_Click treats as no report selected. Printing is
        ' therefore refused until a tree node stores another type.
        raporclas.RAPOR_DIZAYN(SERVER) = Class_Raporlar.RAPOR_TURU._RAPOR 'Kart rapor yüklendi
        With ElleFen.SelectionLoader.dor
            .Buton_Pasif(ANA, ANA.Btn_Yeni)
            .Buton_Pasif(ANA, ANA.Btn_Kaydet)
            .Buton_Pasif(ANA, ANA.Btn_Duzenle)
            .Buton_Pasif(ANA, ANA.Btn_Sil)
            .Buton_Pasif(ANA, ANA.Btn_Ara)
            .Buton_Pasif(ANA, ANA.Btn_Yazdir)
            .Buton_Pasif(ANA, ANA.Btn_Onceki)
            .Buton_Pasif(ANA, ANA.Btn_Sonraki)
            .Buton_Pasif(ANA, ANA.Btn_Yenile)
        End With
        ' Opens the panel at 250 pixels wide. The property setter applies the width, so the field
        ' alone would not resize it.
        ModalFormOptions = DialogOptions.Yok
    End Sub

    ''' <summary>
    ''' Opens the dialog that matches the report type last stored by the tree handler.
    ''' GUNSONU_RAPORU has an empty case. Types with no case here do nothing, for example
    ''' CARI_BAKIYE_RAPORU, KASA_KARTLAR_RAPORU, HIZLIRAPOR and the initial _RAPOR.
    ''' </summary>
    Private Sub Button_Goruntule_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_DetayliAra.Click
        Select Case raporclas.RAPOR_DIZAYN(Nothing) 'sayfa türüne göre yükleyelim datayı
            Case Class_Raporlar.RAPOR_TURU.CARI_KARTLAR_RAPORU
                ' Each dialog is put into its Rapor mode before ShowDialog, which blocks until the
                ' user closes it. Because My.Forms keeps one default instance per form, the
                ' property set here persists on that instance.
                My.Forms.RAPOR_CARI_BAKIYELER.RaporSecimi = RAPOR_CARI_BAKIYELER.Secim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_CARI_BAKIYELER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.KASA_HAREKET_RAPORU
                Dim ac As DialogResult = My.Forms.RAPOR_KASA_HAREKETLER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.GUNSONU_RAPORU
            Case Class_Raporlar.RAPOR_TURU.BANKA_HAREKETLER_RAPORU
                ' Bank movements and bank balances open the same form. Only the property set
                ' beforehand differs: HareketSecimi here, KartSecimi in the next case. The two
                ' stock cases below follow the same pattern with RAPOR_STOK_ENVANTER.
                My.Forms.RAPOR_BANKA_BAKIYELER.HareketSecimi = RAPOR_BANKA_BAKIYELER.HareketSecim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_BANKA_BAKIYELER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.BANKA_BAKIYELER_RAPORU
                My.Forms.RAPOR_BANKA_BAKIYELER.KartSecimi = RAPOR_BANKA_BAKIYELER.KartSecim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_BANKA_BAKIYELER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.CEK_SENET_ISLEM_RAPORU
                Dim ac As DialogResult = My.Forms.CEKSENET_ISLEM_RAPOR.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.FATURA_HAREKET_RAPORU
                My.Forms.RAPOR_FATURA_HAREKETLER.RaporSecimi = RAPOR_FATURA_HAREKETLER.Secim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_FATURA_HAREKETLER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.FATURA_HAREKET_STOK_BAZLI_RAPOR
                My.Forms.RAPOR_STOKBAZLI_FATURA_HAREKETLER.RaporSecimi = RAPOR_STOKBAZLI_FATURA_HAREKETLER.Secim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_STOKBAZLI_FATURA_HAREKETLER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.STOK_ENVANTER_RAPORU
                My.Forms.RAPOR_STOK_ENVANTER.KartSecimi = RAPOR_STOK_ENVANTER.KartSecim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_STOK_ENVANTER.ShowDialog()
            Case Class_Raporlar.RAPOR_TURU.STOK_HAREKET_RAPORU
                My.Forms.RAPOR_STOK_ENVANTER.HareketSecimi = RAPOR_STOK_ENVANTER.HareketSecim.Rapor
                Dim ac As DialogResult = My.Forms.RAPOR_STOK_ENVANTER.ShowDialog()
        End Select
    End Sub

    Private Sub MenuButton_Goruntule_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuButton_Goruntule.Click
    End Sub

    ''' <summary>
    ''' Shows a warning and stops while the type is still the _RAPOR value set on load. Any other
    ''' stored type goes on to doq.Yazdır, so a tree node must have been chosen successfully first.
    ''' </summary>
    Private Sub ButtonYazdir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_YAZDIR.Click
        Dim tur As Class_Raporlar.RAPOR_TURU = raporclas.RAPOR_DIZAYN(Nothing)
        If tur = Class_Raporlar.RAPOR_TURU._RAPOR Then
            Uyari.RaporSecilmedi.Goster()
            Exit Sub
        End If
        ElleFen.SelectionLoader.doq.Yazdır()
    End Sub

    ''' <summary>
    ''' Runs after a tree node is selected. The branches compare the node text in order and the
    ''' first match wins. Most branches check a VeriDurumu flag and show a warning when it is false,
    ''' leaving the stored type and the panel width unchanged. On success a branch may query a
    ''' DataSet into SERVER, then stores the report type and collapses the panel.
    ''' </summary>
    Private Sub ComboBoxlarıDoldur(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim SERVER As New DataSet 'yeni DataSet tanımlayalım
        If TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                ' Writing through RAPOR_DIZAYN replaces the previous selection, so the view and
                ' print buttons always act on the most recently accepted node.
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.CARI_BAKIYE_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.CARI_HAREKET_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CariKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                ' This branch stores CARI_KARTLAR_RAPORU without querying first.
                ' Button_Goruntule_Click later maps that type to RAPOR_CARI_BAKIYELER.
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.CARI_KARTLAR_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.KasaKayitVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.KASA_KARTLAR_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.KasaKayitVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.KASA_HAREKET_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.BANKA_BAKIYELER_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.BANKA_HAREKETLER_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.BankaKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                ' Stores the same BANKA_BAKIYELER_RAPORU type as the balances branch above. Both
                ' branches therefore lead the view button to open RAPOR_BANKA_BAKIYELER with
                ' KartSecimi set.
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.BANKA_BAKIYELER_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.FaturaVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.FATURA_HAREKET_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.FaturaVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.FATURA_HAREKET_STOK_BAZLI_RAPOR
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            ' Returns at once, leaving the stored report type and the panel width as they were.
            Exit Sub
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.CekSenetVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.CEK_SENET_ISLEM_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.StokKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.STOK_ENVANTER_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.StokKartVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                ' Setting Yok and then Firma_Rapor_Formu_Olustur widens the panel to 250 and then
                ' sets it to 0. The panel ends up collapsed, as in the other branches.
                ModalFormOptions = DialogOptions.Yok
                SERVER = ElleFen.SorguDataSet("")
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.STOK_HAREKET_RAPORU
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            ' No VeriDurumu check guards this type, nor the KAR_ZARAR_ANALIZI branch at the end.
            ' Both always store their type and collapse the panel.
            raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.GUNSONU_RAPORU
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        ElseIf TreeView1.SelectedNode.Text = "" Then
            If VeriDurumu.HizliRaporVar = False Then
                Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Else
                raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.HIZLIRAPOR
                ' FORM_REPORT is shown modally only when it is not already visible, because
                ' ShowDialog on a visible form raises InvalidOperationException. The panel
                ' collapses only after that dialog returns.
                If My.Forms.FORM_REPORT.Visible = False Then
                    Dim ac As DialogResult = My.Forms.FORM_REPORT.ShowDialog()
                End If
                ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
            End If
        ElseIf TreeView1.SelectedNode.Text = "" Then
            raporclas.RAPOR_DIZAYN(Nothing) = Class_Raporlar.RAPOR_TURU.KAR_ZARAR_ANALIZI
            ModalFormOptions = DialogOptions.Firma_Rapor_Formu_Olustur
        End If
    End Sub

    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles TreeView1.Click
    End Sub

    Private Sub TreeView1_BeforeSelect(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles TreeView1.BeforeSelect
    End Sub
End Class
End Namespace
