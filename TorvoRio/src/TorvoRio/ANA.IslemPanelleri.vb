' Manages a panel toggle and two grids' right-click context menus on the main form. A right-click
' on a data row shows a menu at the cursor and stores that row's id in a field. The menu handlers
' later read that field, so they only act after a right-click has set it. Handlers for the first
' grid check permission and pass the stored id to Cls_Fatura. The second grid's handler queries
' the row's records, refuses some status codes, fills the default instance of the edit form and
' then opens it modally.
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Id read from the first grid's selected cell on a right-click; every click on that grid
    ''' resets it to KAYIT_YOK.
    ''' </summary>
    Private secilen_fatura_id As Long
    ''' <summary>
    ''' Single Cls_Fatura instance shared by all four menu handlers for the first grid.
    ''' </summary>
    Private fatura_islem As New Cls_Fatura
    ''' <summary>
    ''' Id read from the second grid on a right-click; the edit handler for that grid refuses
    ''' KAYIT_YOK and 0.
    ''' </summary>
    Private secilen_hareket_id As Long

    ''' <summary>
    ''' Toggles the invoice panel. Opening it first hides the other three panels and resets their
    ''' buttons' colours, so this handler never leaves one of them open beside it.
    ''' </summary>
    Private Sub btnFaturaIslemleri_Click(sender As Object, e As EventArgs)

        If pnlFaturaIslemleri.Visible = True Then

            pnlFaturaIslemleri.Visible = False
            btnFaturaIslemleri.BackColor = SystemColors.Control

        ElseIf pnlFaturaIslemleri.Visible = False Then

            If pnlIrsaliyeIslemleri.Visible = True Then

                pnlIrsaliyeIslemleri.Visible = False
                btnIrsaliyeIslemleri.BackColor = SystemColors.Control

            End If

            If pnlCekSenetIslemleri.Visible = True Then

                pnlCekSenetIslemleri.Visible = False
                btnCekSenetIslemleri.BackColor = SystemColors.Control

            End If

            If pnlKiraIslemleri.Visible = True Then

                pnlKiraIslemleri.Visible = False
                btnKiraIslemleri.BackColor = SystemColors.Control

            End If

            pnlFaturaIslemleri.Visible = True
            btnFaturaIslemleri.BackColor = Color.LightSteelBlue

        Else


        End If

    End Sub

    Private Sub SetTelCellFormat(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' A mouse-down selects the row under the pointer, because WinForms raises it before
    ''' CellMouseClick, which reads SelectedCells(0). Header rows (index -1) are ignored.
    ''' </summary>
    Private Sub dgfaturalar_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgfaturalar.Rows(e.RowIndex).Selected = True

    End Sub

    ''' <summary>
    ''' The reset runs on every click, so a left click clears the id and the menu handlers then
    ''' return without doing anything.
    ''' </summary>
    Private Sub dgfaturalar_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)

        secilen_fatura_id = KAYIT_YOK

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If e.RowIndex <> dgfaturalar.NewRowIndex Then

                Dim cms As ContextMenuStrip = ContextMenuStrip1
                Dim dg As DataGridView = dgfaturalar
                ' e.Location is relative to the cell, so adding the cell's origin places the menu
                ' at the cursor: a cell at (120,40) clicked at (15,8) gives (135,48) in grid
                ' coordinates.
                Dim cle As Rectangle = dgfaturalar.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
                cms.Show(dg, cle.Location + New Size(e.Location))

                ' The id is read after the menu is shown. Show does not block, so the field holds
                ' the id before any menu item can be clicked.
                secilen_fatura_id = CLng(dgfaturalar.SelectedCells(0).Value)

            End If

        End If

    End Sub

    Private Sub HareketGoruntuleToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ' Or evaluates both tests. Either value means no row was chosen.
        If secilen_fatura_id = KAYIT_YOK Or secilen_fatura_id = 0 Then Return

        ' A failed permission check shows a warning and stops before Cls_Fatura is called.
        If YetkiKontrol(ElleFen.SelectionLoader.dof) = False Then

            MsgBox(bkz_UyariVer(uyari_5), MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
            Return

        End If


        ' The four menu handlers differ only in the enum value and the Boolean they pass. This one
        ' uses FATURA_YOK with False.
        fatura_islem.FaturaHareketiEkleGuncelle(secilen_fatura_id, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.FATURA_YOK, False, KAYIT_YOK)

    End Sub

    Private Sub HareketDuzenleToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If secilen_fatura_id = KAYIT_YOK Or secilen_fatura_id = 0 Then Return

        If YetkiKontrol(ElleFen.SelectionLoader.dof) = False Then

            MsgBox(bkz_UyariVer(uyari_5), MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
            Return

        End If

        fatura_islem.FaturaHareketiEkleGuncelle(secilen_fatura_id, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.HAREKET_DUZENLEME_FATURASI, False, KAYIT_YOK)

    End Sub

    Private Sub HareketKopyalaToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If secilen_fatura_id = KAYIT_YOK Or secilen_fatura_id = 0 Then Return

        If YetkiKontrol(ElleFen.SelectionLoader.dof) = False Then

            MsgBox(bkz_UyariVer(uyari_5), MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
            Return

        End If

        ' Copy uses the same enum value as a new movement (YENI_KAYIT_ISLEMI). Only the True flag
        ' sets it apart from YeniHareket below.
        fatura_islem.FaturaHareketiEkleGuncelle(secilen_fatura_id, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.YENI_KAYIT_ISLEMI, True, KAYIT_YOK)


    End Sub

    Private Sub YeniHareketToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If secilen_fatura_id = KAYIT_YOK Or secilen_fatura_id = 0 Then Return

        If YetkiKontrol(ElleFen.SelectionLoader.dof) = False Then

            MsgBox(bkz_UyariVer(uyari_5), MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
            Return

        End If

        fatura_islem.FaturaHareketiEkleGuncelle(secilen_fatura_id, Cls_Fatura.FATURA_HAREKET_ISLEM_TIPI.YENI_KAYIT_ISLEMI, False, KAYIT_YOK)

    End Sub

    Private Sub dgirsaliye_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)


        ' Follows the same right-click pattern as the first grid, with ContextMenuStrip3 and
        ' secilen_hareket_id instead.
        secilen_hareket_id = KAYIT_YOK

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If e.RowIndex <> dgirsaliye.NewRowIndex Then

                Dim cms As ContextMenuStrip = ContextMenuStrip3
                Dim dg As DataGridView = dgirsaliye
                Dim cle As Rectangle = dgirsaliye.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
                cms.Show(dg, cle.Location + New Size(e.Location))

                secilen_hareket_id = CLng(dgirsaliye.SelectedCells(0).Value)

            End If

        End If

    End Sub

    Private Sub CekSenetHareketiDuzenleToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If secilen_hareket_id = KAYIT_YOK Or secilen_hareket_id = 0 Then Return

        Dim ds_hareket As DataSet = New DataSet
        ds_hareket = ElleFen.SorguDataSet("" & secilen_hareket_id & "")

        ' secili_cek_senet_hareket_id is state shared outside this method. It is set here before
        ' the status query and set again before the dialog opens.
        secili_cek_senet_hareket_id = secilen_hareket_id

        Dim ds_durum As DataSet = New DataSet
        ds_durum = ElleFen.SorguDataSet("" & secili_cek_senet_hareket_id & "")

        ' When the status query returns no rows, only a message is shown. Otherwise only the first
        ' row is used.
        If ds_durum.Tables(0).Rows.Count = 0 Then

            MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))

        Else

            Dim satirlar As DataRowCollection = ds_durum.Tables(0).Rows
            ' CLng needs the field's text to be a whole number. Otherwise the conversion throws.
            Dim durum As Long = CLng(ds_durum.Tables(0).Rows(0).Item("").ToString)

            ' Sixteen listed codes show a message and return. Codes 1 to 4 and any unlisted value
            ' fall through to the edit form, so 9 stops here while 2 continues.
            Select Case durum
                Case 1
                Case 5, 9
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 13
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 15, 19
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 2
                Case 6, 10
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 16
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 3
                Case 7, 11
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 14
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 17, 20
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 4
                Case 8, 12
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
                Case 18
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, bkz_UyariVer(uyari_3))
                    Return
            End Select

            satirlar = Nothing
            ds_hareket = New DataSet
            ds_hareket = ElleFen.SorguDataSet("" & secilen_hareket_id & "")

            ' The outer test picks one of two groups and the inner test picks one of four types.
            ' An unmatched inner value returns. If neither outer test matches,
            ' secili_cek_senet_tipi keeps its earlier value.
            If ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then

                If ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then
                    secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.ALINAN_CEK
                ElseIf ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then
                    secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.ALINAN_SENET
                Else
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "")
                    Return
                End If

            ElseIf ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then

                If ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then
                    secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.VERILEN_CEK
                ElseIf ds_hareket.Tables(0).Rows(0).Item("").ToString = "" Then
                    secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.VERILEN_SENET
                Else
                    MsgBox("", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "")
                    Return
                End If

            End If

            ' This refers to the VB default form instance, so the values written here stay on the
            ' instance that ShowDialog opens below.
            Dim frm As CEK_SENET_HAREKET_EKLE = CEK_SENET_HAREKET_EKLE
            frm.Text_EvrakNo.Text = CStr(ds_hareket.Tables(0).Rows(0).Item(""))
            frm.Label_VadeTarihi.Text = FormatDateTime(CDate(ds_hareket.Tables(0).Rows(0).Item("")), DateFormat.ShortDate)
            frm.Text_Aciklama.Text = CStr(ds_hareket.Tables(0).Rows(0).Item(""))
            frm.Label_Tutar.Text = CStr(ds_hareket.Tables(0).Rows(0).Item(""))
            ' The amount is reformatted with two decimals, a leading zero, no parentheses for
            ' negatives, and digit grouping. With comma grouping, "1234.5" becomes "1,234.50".
            frm.Label_Tutar.Text = FormatNumber(CEK_SENET_HAREKET_EKLE.Label_Tutar.Text, 2, TriState.True, TriState.False, TriState.True)

            ' Only one of these four checks can match. If none does, the header label is left
            ' unchanged.
            If secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.ALINAN_CEK Then frm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.ALINAN_CEK_DUZENLE)
            If secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.ALINAN_SENET Then frm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.ALINAN_SENET_DUZENLE)
            If secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.VERILEN_CEK Then frm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.VERILEN_CEK_DUZENLE)
            If secili_cek_senet_tipi = Cls_CekSenet.Cek_Senet_Hareket_Tipi.VERILEN_SENET Then frm.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.VERILEN_SENET_DUZENLE)

            ' Only the local reference is cleared. The default instance and its filled controls
            ' remain.
            frm = Nothing

            ' These shared values are assigned before ShowDialog, which blocks until the dialog is
            ' closed.
            cek_senet_islem_kaynagi = 1
            secili_cek_senet_hareket_id = secilen_hareket_id
            cek_senet_islem_turu = CEK_SENET_ISLEM_TURU.GUNCELLE

            CEK_SENET_HAREKET_EKLE.ShowDialog()

        End If

    End Sub

End Class
End Namespace
