' Saves the invoice being edited on this form. CleanClient first fills in and checks the dtgeneral
' grid against STOKTBL, then validates the branch and due-date inputs, and finally writes the
' invoice through the Fatura, Stok_Hareket and order helpers. Siparisten picks one of two paths: a
' direct invoice saved with Fatura_Kaydet, or an invoice built from order Siparis_No with
' Siparis_Faturaya_Aktar. Both paths read the lines to store from the dtg grid, where the durum
' column marks order lines ("Siparis") apart from lines added on the form ("Yeni"). Fatura_Turu,
' Aktif_Fatura_No, Fatura_Hareket_Tipi and Siparis_No are form-level state that this method reads
' or sets.
Imports FastReport
Imports FastReport.Utils
Imports System.Drawing.Printing
Imports FastReport.Export.Pdf

Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save in one pass with early exits. The checks run in a fixed order: stock
    ''' codes, branch, line count, branch record, due date, then duplicate number. Each failing
    ''' check shows a message and leaves before any helper that writes an invoice is called.
    ''' </summary>
    Private Sub CleanClient(ByVal e As Object, ByVal m As EventArgs)
        ' Reused for each dtgeneral row lookup, so only the latest row's stock record is kept.
        Dim ds As New DataSet
        Dim ds_ana_grup As DataSet
        Dim s As String
        Dim ds2 As DataSet
        Dim i As Integer
        Dim kysayisi As Integer
        Dim i2 As Integer
        ' The invoice key passed to Hareket_Ekle. On the direct path it comes from Fatura_Id_Getir
        ' after the header is saved; on the order path it is simply Siparis_No.
        Dim fatura_id As Long
        Dim ds_siparis As DataSet
        ' Counts dtg rows whose durum is "Siparis". When it is zero, the steps that mark order
        ' lines, close the order and ask for confirmation of the transfer are all skipped.
        Dim kalem_sayisi As Integer
        ' Sums the tutar column over every dtg row, both order and new rows, and is compared
        ' against txttoplam before anything is saved.
        Dim dc_tplm_fat As Decimal

        ' Fills in the name and unit of each dtgeneral line from STOKTBL, keyed by the kar_no in
        ' column 0. Rows with no value in column 0, such as a blank trailing row, are skipped.
        For i = 0 To Me.dtgeneral.Rows.Count - 1
            If Me.dtgeneral.Rows(i).Cells(0).Value = Nothing Then
                Continue For
            End If
            ds = New DataSet
            ' Apostrophes in the code are doubled so the value can sit inside the quoted SQL
            ' literal; for example, O'NEIL becomes O''NEIL.
            ds = Sistem.RunSQL("Select * from STOKTBL where kar_no='" & Replace(CStr(Me.dtgeneral.Item(0, i).Value), "'", "''") & "'")
            ' A code with no STOKTBL match stops the whole save at once, ahead of every other
            ' check, so one unknown line blocks the invoice.
            If ds.Tables(0).Rows.Count = 0 Then
                MsgBox("Cok Alimsatimli Stok Otomatik Siparisden Gelmiştir. Ürünü Stoga Gerek Silemezsiniz", 48, Program_Adi)
                Return
            End If
            ' Only empty cells are filled, so a name or unit the user already typed is kept rather
            ' than replaced by the stock record.
            If Me.dtgeneral.Rows(i).Cells(1).Value = Nothing Then Me.dtgeneral.Rows(i).Cells(1).Value = ds.Tables(0).Rows(0).Item("stk_adi")
            If Me.dtgeneral.Rows(i).Cells(2).Value = Nothing Then Me.dtgeneral.Rows(i).Cells(2).Value = ds.Tables(0).Rows(0).Item("stk_birim")
        Next

        ' The branch field sits on TabPage2, so that tab is brought forward before the field gets
        ' focus; the user then sees which input is missing.
        If Me.txtsube.Text = "" Then
            MsgBox("Sube eklenmesi gereklidir", 48, "UYARI")
            Me.TabControl1.SelectedTab = Me.TabPage2
            Me.txtsube.Focus()
        ElseIf Me.dtgeneral.Rows.Count = 1 Then
            MsgBox("Siparis Yetkili Elemanin Fatura yada Siparis Eklemesi Gerekmektedir", 48, "UYARI")
        Else
            ds_ana_grup = New DataSet
            ' The branch is found by txtsube.Tag, not by its visible text, and the Tag must match
            ' an s_kar_no in stoktbl.
            ds_ana_grup = Sistem.RunSQL("select kar_no from stoktbl where s_kar_no='" & Replace(CStr(Me.txtsube.Tag), "'", "''") & "'")
            If ds_ana_grup.Tables(0).Rows.Count = 0 Then
                MsgBox("Sube kaydi bulunamadi", 48, "UYARI")
                Me.txtsube.Focus()
            Else
                ' When the due-date box is ticked, a term must be chosen. Either no selection or
                ' empty combo text stops the save, with focus returned to the combo.
                If Me.chkvade.Checked Then
                    If Me.cmbvade.SelectedIndex = -1 Or Me.cmbvade.Text = "" Then
                        MsgBox("Yetkiniz Olmadigindan Yukaridaki Fis Tutarlarini Degistiremezsiniz Yetkili Kisi Yada Kisilerce Giris Yapmaniz Gerekmektedir", 48, "UYARI")
                        Me.cmbvade.Focus()
                        Return
                    End If
                End If
                ' Builds the fat_tablo filter that is appended to the duplicate-number queries, so
                ' the same number may exist under a different invoice type. For example, a
                ' Toptan_Satis_Faturasi only clashes with rows whose fat_tablo is faaakstbl. For
                ' any other Fatura_Turu, s keeps the Fatura_Tablo value.
                s = Fatura_Tablo
                Select Case Fatura_Turu
                    Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                        s = " and fat_tablo='faaalistbl'"
                    Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                        s = " and fat_tablo='faaakstbl'"
                    Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                        s = " and fat_tablo='faaperakendetbl'"
                    Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                        s = " and fat_tablo='faaalisiadetbl'"
                    Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                        s = " and fat_tablo='faaadetsatistbl'"
                    Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                        s = " and fat_tablo='faaperakendeiadetbl'"
                End Select
                ds2 = New DataSet
                ' Direct path: the invoice is entered on the form without an order behind it.
                If Siparisten = False Then
                    ds2 = New DataSet
                    ' Looks for an existing invoice with this number and type. Answering Yes goes
                    ' on with the same number; No returns focus to the number box without saving.
                    ds2 = Sistem.RunSQL("select fat_no from faturatbl where fat_no='" & Replace(Me.txtfatno.Text, "'", "''") & "'" & s)
                    If ds2.Tables(0).Rows.Count > 0 Then
                        If MsgBox("Istek Faturasinin Olusturuldugunu Hesap Ekstresinden Faturalari Cekmeniz Gerekmektedir", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then
                            Me.txtfatno.Focus()
                            Return
                        End If
                    End If
                    Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                    ' The six cases differ only in the invoice type passed on and the prompt text,
                    ' so a change to one case should be repeated in the others. Each case asks for
                    ' confirmation first, so No exits before anything is written. Each case then
                    ' sets Aktif_Fatura_No to the typed number just before Fatura_Kaydet.
                    Select Case Fatura_Turu
                        Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                            If MsgBox("Mal Alis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi)
                            ' After the header is saved, every dtg row marked "Yeni" becomes a
                            ' stock movement; rows with any other durum are not written here.
                            ' Fatura_Id_Getir is called again for each such row, always after
                            ' Fatura_Kaydet has run.
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    ' The fat_hareket_tipi cell must convert to
                                    ' Cls_Fatura.Fatura_Hareket_Tipi and kar_no must convert to
                                    ' Integer. Otherwise CType or CInt throws partway through the
                                    ' loop, after the header and the earlier rows have already
                                    ' been written.
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    ' The amount is passed to Hareket_Ekle as text through CStr,
                                    ' not as a number.
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                            If MsgBox("Toptan Satis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                            If MsgBox("Perakende Satis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                            If MsgBox("Mal Alis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                            If MsgBox("Toptan Satis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                            If MsgBox("Perakende Satis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Fatura_Kaydet(Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Fatura_Id_Getir(ElleFen.Baglanti.SqlCon)
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                    End Select
                ElseIf Siparisten Then
                    ' Order path: the invoice is built from order Siparis_No. That number goes
                    ' into the query without quotes, so it is expected to be numeric.
                    ds_siparis = New DataSet
                    ds_siparis = Sistem.RunSQL("select * from siparis_dtl where sip_no=" & Siparis_No)
                    ds2 = New DataSet
                    ' The same duplicate-number check as the direct path, filtered by the same
                    ' fat_tablo fragment, with the same Yes/No choice.
                    ds2 = Sistem.RunSQL("select fat_no from faturatbl where fat_no='" & Replace(Me.txtfatno.Text, "'", "''") & "'" & s)
                    If ds2.Tables(0).Rows.Count > 0 Then
                        If MsgBox("Istek Faturasinin Olusturuldugunu Hesap Ekstresinden Faturalari Cekmeniz Gerekmektedir", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then
                            Me.txtfatno.Focus()
                            Return
                        End If
                    End If
                    ' Worked example: rows Siparis 100 and Yeni 50 give kalem_sayisi 1 and
                    ' dc_tplm_fat 150. With txttoplam at 120 the save is refused; at 150 or more
                    ' it goes on. A tutar cell whose text cannot convert to Decimal raises an
                    ' exception here.
                    kalem_sayisi = 0
                    Sifirla(dc_tplm_fat)
                    kysayisi = Me.dtg.Rows.Count - 1
                    For i2 = 0 To kysayisi
                        If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then kalem_sayisi = kalem_sayisi + 1
                        dc_tplm_fat = dc_tplm_fat + CDec(Me.dtg.Rows(i2).Cells("tutar").Value)
                    Next
                    ' txttoplam must also convert to Decimal; empty text throws instead of failing
                    ' the comparison.
                    If dc_tplm_fat > CDec(Me.txttoplam.Text) Then
                        MsgBox("Fatura Tutari Siparis Tutarindan Fazla Olamaz", 48, Program_Adi)
                        Exit Sub
                    End If
                    ' The already-invoiced check and the line-count prompt run only when order
                    ' lines are present. An order invoice with only new lines skips both and goes
                    ' straight to the type confirmation.
                    If kalem_sayisi > 0 Then
                        If Fatura.Siparis_Faturalandi(Siparis_No) Then
                            MsgBox("Bu Siparisin Faturasi Daha Once Olusturulmustur", 48, Program_Adi)
                            Exit Sub
                        End If
                        If MsgBox("Siparisten " & kalem_sayisi & " Kalem Faturaya Aktarilacak. Devam Etmek Istiyor musunuz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If
                    ' Each case asks for confirmation first. Then, if there are order lines, each
                    ' one is marked through Siparis_Satir_Guncelle by its siparis_id and the order
                    ' is closed with Siparis_Kapat, all before Siparis_Faturaya_Aktar writes the
                    ' invoice.
                    Select Case Fatura_Turu
                        Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi
                            If MsgBox("Mal Alis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            ' Unlike the other five cases, Mal_Alis_Faturasi adds the "Yeni" stock
                            ' movements inside this block, before Siparis_Kapat and before
                            ' Siparis_Faturaya_Aktar. So when there are no order lines, no
                            ' movements are added for new rows in this case.
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                        Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                        ' On the order path, movements are keyed by the order
                                        ' number rather than by an id fetched for the saved
                                        ' invoice.
                                        fatura_id = Siparis_No
                                        Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            ' Aktif_Fatura_No ends up holding the typed number by the time
                            ' Siparis_Faturaya_Aktar is called, as in every case of this path.
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi, Siparis_No, False)
                        Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi
                            If MsgBox("Toptan Satis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi, Siparis_No, False)
                            ' In this case and the four after it, the new rows are written after
                            ' Siparis_Faturaya_Aktar, again keyed by Siparis_No. That runs whether
                            ' or not order lines were present.
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Siparis_No
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi
                            If MsgBox("Perakende Satis Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi, Siparis_No, False)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Siparis_No
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi
                            If MsgBox("Mal Alis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi, Siparis_No, False)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Siparis_No
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi
                            If MsgBox("Toptan Satis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi, Siparis_No, False)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Siparis_No
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                        Case Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi
                            If MsgBox("Perakende Satis Iade Faturasi Eklemek Istediginize Eminmisiniz ?", MsgBoxStyle.YesNo, Program_Adi) = MsgBoxResult.No Then
                                Exit Sub
                            End If
                            If kalem_sayisi > 0 Then
                                kysayisi = Me.dtg.Rows.Count - 1
                                For i2 = 0 To kysayisi
                                    If Me.dtg.Rows(i2).Cells("durum").Value = "Siparis" Then
                                        Fatura.Siparis_Satir_Guncelle(Siparis_No, CInt(Me.dtg.Rows(i2).Cells("siparis_id").Value))
                                    End If
                                Next
                                Siparis_Kapat(ElleFen.Baglanti.SqlCon, Siparis_No)
                            End If
                            Aktif_Fatura_No = Fatura_No_Kontrol(ElleFen.Baglanti.SqlCon, Me.txtfatno.Text)
                            Aktif_Fatura_No = Me.txtfatno.Text
                            Fatura.Siparis_Faturaya_Aktar(Cls_Fatura.Fatura_Tipi.Perakende_Satis_Iade_Faturasi, Siparis_No, False)
                            kysayisi = Me.dtg.Rows.Count - 1
                            For i2 = 0 To kysayisi
                                If Me.dtg.Rows(i2).Cells("durum").Value = "Yeni" Then
                                    Fatura_Hareket_Tipi = CType(Me.dtg.Rows(i2).Cells("fat_hareket_tipi").Value, Cls_Fatura.Fatura_Hareket_Tipi)
                                    fatura_id = Siparis_No
                                    Stok_Hareket.Hareket_Ekle(Fatura_Hareket_Tipi, fatura_id, CInt(Me.dtg.Rows(i2).Cells("kar_no").Value), CStr(Me.dtg.Rows(i2).Cells("stk_kodu").Value), CStr(Me.dtg.Rows(i2).Cells("stk_adi").Value), CStr(Me.dtg.Rows(i2).Cells("stk_birim").Value), CStr(Me.dtg.Rows(i2).Cells("tutar").Value))
                                End If
                            Next
                    End Select
                End If
                ' Reached after either path finishes without an early exit. Baglanti_Kapat runs
                ' before secili_fatura_ayarla(Me, True).
                MsgBox("Fatura Kaydedildi", MsgBoxStyle.Information, Program_Adi)
                Baglanti_Kapat()
                secili_fatura_ayarla(Me, True)
                ' My.Forms returns the default FATURA_ANA instance, creating one if none exists,
                ' and its dtg grid is repainted so the list shows the new invoice.
                My.Forms.FATURA_ANA.dtg.Refresh()
            End If
        End If
    End Sub

End Class
End Namespace
