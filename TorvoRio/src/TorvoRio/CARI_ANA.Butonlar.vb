' Handles the account list form's buttons and menus: printing the list, searching, adding,
' deleting and opening an account's movements, card or opening-balance view. Most handlers first
' check a permission flag on ElleFen.SelectionLoader.dof and show YETKINIZ_YOK when it is False.
' Handlers that act on one account take the first cell of DGV_CARI's current row as its id. They
' append that id to SQL text run through ElleFen.SorguDataSet and, when a row comes back, write it
' to shared selection fields before opening a modal form.
Namespace TorvoRio
Partial Public Class CARI_ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Dim cif As Class1
    Dim cig As DataSet
    Dim cih As Cls_Cari
    Dim cii, cij, cik As Decimal

    ''' <summary>
    ''' Prints only when CARI_KARTLARI_YAZDIR is True and the grid has rows, but the report data is
    ''' DS itself, not the grid; the three totals are formatted as money before being passed as
    ''' text.
    ''' </summary>
    Private Sub YAZDIR(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ElleFen.SelectionLoader.dof.CARI_KARTLARI_YAZDIR = False Then
            Dim msgx As MsgBoxResult
            msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
        Else
            If DGV_CARI.Rows.Count = 0 Then Exit Sub

            Dim parametreler As List(Of String)
            parametreler = New List(Of String)
            ' The report receives these in list order: the row count, then ToplamDeger2, ToplamDeger1 and ToplamDeger3.
            parametreler.Add(CStr(DS.Tables(0).Rows.Count))
            parametreler.Add(CStr(CHKLst.FORMATLA(ToplamDeger2, Class1.FORMATLAMATIPI.Para)))
            parametreler.Add(CStr(CHKLst.FORMATLA(ToplamDeger1, Class1.FORMATLAMATIPI.Para)))
            parametreler.Add(CStr(CHKLst.FORMATLA(ToplamDeger3, Class1.FORMATLAMATIPI.Para)))

            ' Printer, copy count and print preference come from the dog settings; the copy count
            ' goes through CInt, so a setting that is not a number throws here.
            ElleFen.SelectionLoader.doq.SplitMenu(DS, "Cari Hesap Listesi Raporu", RAPOR_KLASORU() & RAPOR_DOSYASI, parametreler, RAPOR_ADI, ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, RAPOR_BASLIGI)
        End If
    End Sub
    ''' <summary>
    ''' CLOSE_FORM is called with True before the query and False after it, bracketing the reload;
    ''' the same box text is given as all four CARI_LISTELE criteria, and the result set is handed
    ''' to CLEAR_FORM_CONTEXT.
    ''' </summary>
    Public Sub CARI_ARA()
        Dim _ARANACAK As String
        _ARANACAK = Trim(Me.TEXT1.Text)
        CLOSE_FORM(Me, True)
        Dim gecicitablolar As DataSet
        gecicitablolar = New DataSet
        gecicitablolar = CARI_LISTELE(oTables, Me.TEXT1.Text, Me.TEXT1.Text, Me.TEXT1.Text, Me.TEXT1.Text)
        CLEAR_FORM_CONTEXT(Me, gecicitablolar)
        CLOSE_FORM(Me, False)
    End Sub
    ''' <summary>
    ''' Order matters here: DESENLER runs on the whole form before DESEN_UYGULA and
    ''' CLEAR_CONDITION_STRING act on TEXT1.
    ''' </summary>
    Private Sub DESENAYARLARI(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DESENLER(Me)
        Dim _SONUC As Boolean = DESEN_UYGULA(Me.TEXT1)
        CLEAR_CONDITION_STRING(Me.TEXT1)
    End Sub
    ''' <summary>
    ''' Deletes the selected account after three gates: no invoice in the working year, agreement
    ''' when movements exist, and a final confirmation.
    ''' </summary>
    Private Sub SATIRLAR(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DGV_CARI.Rows.Count = 0 Then
        Else
            If DGV_CARI.CurrentRow.Index = -1 Then Exit Sub
            If DGV_CARI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub

            If ElleFen.SelectionLoader.dof.CARI_SILME = False Then
                Dim msgx As MsgBoxResult
                msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
            Else
                Dim tablolar As DataSet = New DataSet
                ' Any invoice row for this id and CALISMA_YILI blocks deletion outright with
                ' FATURA_VAR_BILGI; only when none exist are movements checked.
                tablolar = ElleFen.SorguDataSet(CStr(SQL_FATURA_KONTROL & DGV_CARI.CurrentRow.Cells(0).Value & SQL_DONEM_KOSULU & CALISMA_YILI & SQL_SON))
                If tablolar.Tables(0).Rows.Count = 0 Then
                    tablolar = ElleFen.SorguDataSet(CStr(SQL_HAREKET_KONTROL & DGV_CARI.CurrentRow.Cells(0).Value & SQL_DONEM_KOSULU & CALISMA_YILI & SQL_SON))
                    ' Movements only warn: answering No ends the handler, Yes falls through to the
                    ' final confirmation.
                    If tablolar.Tables(0).Rows.Count > 0 Then
                        If MsgBox(HAREKET_VAR_BILGI, MsgBoxStyle.Question + MsgBoxStyle.YesNo, MESAJ_BASLIGI) = MsgBoxResult.No Then Exit Sub
                    End If
                Else
                    Dim msgx As MsgBoxResult
                    msgx = MsgBox(FATURA_VAR_BILGI, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
                    Exit Sub
                End If

                If MsgBox(SILME_ONAY_BILGI, MsgBoxStyle.Question + MsgBoxStyle.YesNo, MESAJ_BASLIGI) = MsgBoxResult.Yes Then
                    Try
                        ' The account row is removed by KOLON_ID first; movements are queried
                        ' again afterwards with the same id.
                        KAYIT_SIL(ElleFen.Baglanti.SqlCon, CLng(DGV_CARI.CurrentRow.Cells(0).Value), KOLON_ID, 0)
                        tablolar = ElleFen.SorguDataSet(CStr(SQL_HAREKET_KONTROL & DGV_CARI.CurrentRow.Cells(0).Value & SQL_DONEM_KOSULU & CALISMA_YILI & SQL_SON))
                        If tablolar.Tables(0).Rows.Count > 0 Then
                            ' Only row 0's movement id is passed to HAREKET_SIL; with three
                            ' movement rows, the ids in rows 1 and 2 are not passed.
                            Dim hareketId As Long = CLng(tablolar.Tables(0).Rows(0)(KOLON_HAREKET_ID))
                            HAREKET_SIL(ElleFen.Baglanti.SqlCon, CStr(hareketId), KOLON_HAREKET_ID)
                        End If
                        Me.LBL_TOPLAMCARI.Refresh()
                        Dim YENIMSG As MsgBoxResult
                        YENIMSG = MsgBox(TEBRIKLER, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
                        ' The list refresh sits inside the Try after the success message, so an
                        ' exception from either delete skips it and only shows ex.Message.
                        CARI_LISTESI_YENILE()
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
                    End Try
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' KAYIT_MODU is set to EKLE before ShowDialog so the add form opens in add mode; the dialog
    ''' result is not examined.
    ''' </summary>
    Private Sub LISTELE(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ElleFen.SelectionLoader.dof.CARI_EKLEME = False Then
            Dim msgx As MsgBoxResult
            msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
        Else
            CARI_EKLE.KAYIT_MODU = CARI_EKLE.ISLEM_TIPI.EKLE
            Dim sonuc As DialogResult = My.Forms.CARI_EKLE.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Needs CARI_GORME; when the current row index is -1 neither the permission message nor the
    ''' form appears.
    ''' </summary>
    Private Sub CARI_KART_ARA(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DGV_CARI.Rows.Count = 0 Then Exit Sub
        If DGV_CARI.CurrentRow.Index = -1 Then
        ElseIf ElleFen.SelectionLoader.dof.CARI_GORME = False Then
            Dim msgx As MsgBoxResult
            msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
        Else
            If DGV_CARI.RowCount = 0 Then Exit Sub
            If DGV_CARI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            Dim tablolar As DataSet = New DataSet
            ' Confirms the id still exists through SQL_CARI_BUL; an empty result shows
            ' KAYIT_BULUNAMADI instead of opening movements.
            tablolar = ElleFen.SorguDataSet(CStr(SQL_CARI_BUL & DGV_CARI.CurrentRow.Cells(0).Value))
            If tablolar.Tables(0).Rows.Count = 0 Then
                Dim msgx As MsgBoxResult
                msgx = MsgBox(KAYIT_BULUNAMADI, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
            Else
                ' The same grid id goes into messageID, three dpi selection fields and the
                ' CARI_HAREKETLER label, all set before ShowDialog.
                ElleFen.StoreFactory.messageID = CLng(DGV_CARI.CurrentRow.Cells(0).Value)
                ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_HAREKET_ID = CLng(DGV_CARI.CurrentRow.Cells(0).Value)
                My.Forms.CARI_HAREKETLER.LABEL_FORMBILGI.Text = CStr(DGV_CARI.CurrentRow.Cells(0).Value)
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = CLng(DGV_CARI.CurrentRow.Cells(0).Value)
                ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID = CLng(DGV_CARI.CurrentRow.Cells(0).Value)
                My.Forms.CARI_HAREKETLER.DGV_CARI.Refresh()
                Dim sonuc As DialogResult = My.Forms.CARI_HAREKETLER.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Requires CARI_ISLEM and a row from SQL_CARI_KART for the id, then stores the id as the
    ''' selected account and calls CARI_KART_BILGILERI_GOSTER with True and False.
    ''' </summary>
    Private Sub KAYDETGERI(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DGV_CARI.Rows.Count = 0 Then
        Else
            If DGV_CARI.CurrentRow.Index = -1 Then Exit Sub
            If DGV_CARI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            If ElleFen.SelectionLoader.dof.CARI_ISLEM = False Then
                Dim msgx As MsgBoxResult
                msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
            Else
                Dim tablolar As DataSet = New DataSet
                tablolar = ElleFen.SorguDataSet(CStr(SQL_CARI_KART & DGV_CARI.CurrentRow.Cells(0).Value & SQL_SON))
                If tablolar.Tables(0).Rows.Count = 0 Then
                    Dim msgx As MsgBoxResult
                    msgx = MsgBox(KAYIT_BULUNAMADI, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
                Else
                    ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = CLng(DGV_CARI.CurrentRow.Cells(0).Value)
                    CariSinifi.CARI_KART_BILGILERI_GOSTER(CLng(DGV_CARI.CurrentRow.Cells(0).Value), True, False)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the action menu next to Button_IslemYap, then resets CARI_GOSTER to the first tab and
    ''' normal view for whichever item is picked.
    ''' </summary>
    Private Sub KAYDETILERI(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DGV_CARI.Rows.Count = 0 Then Exit Sub
        If DGV_CARI.CurrentRow.Index = -1 Then
        ElseIf ElleFen.SelectionLoader.dof.CARI_ISLEM = False Then
            Dim msgx As MsgBoxResult
            msgx = MsgBox(YETKINIZ_YOK, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MESAJ_BASLIGI)
        Else
            ' X aligns the menu's right edge with the button's (button width 100, menu width 150
            ' gives X = -50); Y reduces to minus the menu height, so the menu sits directly above
            ' the button.
            ContextMenuStrip3.Show(Button_IslemYap, New Point(Button_IslemYap.Width - ContextMenuStrip3.Width, Button_IslemYap.Height - ContextMenuStrip3.Height - Button_IslemYap.Height))
            ' ContextMenuStrip.Show returns at once, so these values are set while the menu is
            ' still open, before any item is clicked.
            CARI_GOSTER.SEKME = CByte(0)
            CARI_GOSTER.GORUNUM = CARI_GOSTER.GORUNUM_TURLERI.NORMAL
        End If
    End Sub
    ''' <summary>
    ''' Opens the opening-balance view for the selected account; no dof flag is read here.
    ''' </summary>
    Private Sub CARI_KART_ADI_SOYADI(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DGV_CARI.Rows.Count = 0 Then
        Else
            If DGV_CARI.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
            Dim tablolar As DataSet = New DataSet
            tablolar = ElleFen.SorguDataSet(CStr(SQL_CARI_DETAY & DGV_CARI.CurrentRow.Cells(0).Value & SQL_SON))
            If (tablolar.Tables(0).Rows.Count = 0) = True Then
                Dim msgx As MsgBoxResult
                msgx = MsgBox(KAYIT_BULUNAMADI, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName)
            Else
                ' The id is read back from the SQL_CARI_DETAY row's KOLON_ID column rather than
                ' the grid cell, and written to both CARI_GOSTER and the dpi selection.
                CARI_GOSTER.SECILEN_ID = CLng(tablolar.Tables(0).Rows(0)(KOLON_ID))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = CLng(tablolar.Tables(0).Rows(0)(KOLON_ID))
                ' The movement type is fixed to AcilisHareketi and the form title comes from
                ' IslemAdiGetir, both set before ShowDialog.
                CARI_GOSTER.HAREKET_TIPI = Cls_CariHareket.Cari_Hareket_Tipi.AcilisHareketi
                My.Forms.CARI_GOSTER.LABEL_FORMBILGI.Text = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.CARI___DevirHareketi)
                Dim sonuc As DialogResult = My.Forms.CARI_GOSTER.ShowDialog()
            End If
        End If
    End Sub
End Class
End Namespace
