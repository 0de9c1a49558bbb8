' Opens a new CEK_SENET_HAREKET_EKLE entry form for the row selected in DGV_CEKSENET when any of
' three menu buttons is clicked. A permission check and a payment check run first. Then a
' classification call, repeated loads of the grid's data and three confirmation blocks run, each
' block setting the shared ComboVeriGetir field. Finally a Select Case on DetaySenetCombo prepares
' the form's bank combo and label. Every Exit Sub sits before the form is shown, so a failed guard
' or a "No" answer leaves no form open.
Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all three buttons, and neither parameter is read, so every button takes
    ''' the same path.
    ''' </summary>
    Private Sub OpenToolbar(e As Object, m As EventArgs) Handles MenuButton_KasadanIslemYap.Click, MenuButton_BankadanIslemYap.Click, MenuButton_CaridenIslemYap.Click
        ' The permission result is compared with CekSenetYeniTür.CEK, and a match stops the
        ' handler before anything is loaded.
        If MODUL_YETKI_KontrolRB(CekSenetYeniTür.CEK_BORDROLARI, My.Resources._TextBox) = CekSenetYeniTür.CEK Then Exit Sub

        ' The permission call runs a second time and its result is passed in as an argument. A
        ' True from ODEMEALINDIKontrol for grid row 0 ends the handler.
        If ODEMEALINDIKontrol(0, MODUL_YETKI_KontrolRB(CekSenetYeniTür.CEK_BORDROLARI, My.Resources._TextBox), DGV_CEKSENET, CekSenetYeniTür.Id) = True Then Exit Sub


        ' Each of the three array elements comes from the first row-0 test that matches, checked
        ' in a fixed order. For example, if Cek_Giden is false and Cek_Gelen is true, element one
        ' is 0 and element three is GelenCek. Element two is 2 when the toolbar test passes,
        ' otherwise 0. If no test matches, elements one and three both fall back to 0.
        CekSenetGelenRadio = CekSenet.CEK_SENET_YENI_TUR_SECILDI({If(CekSenetRadio_Cek_Giden(DGV_CEKSENET, 0), 4,
                                                                       If(CekSenetRadio_Cek_Gelen(DGV_CEKSENET, 0), 0,
                                                                       If(CekSenetRadio_Cek_Alindi(DGV_CEKSENET, 0), 0,
                                                                       If(CekSenetRadio_Cek_Verildi(DGV_CEKSENET, 0), 4,
                                                                       If(CekSenetRadio_Senet_Alindi(DGV_CEKSENET, 0), 2,
                                                                       If(CekSenetRadio_Senet_Verildi(DGV_CEKSENET, 0), 6,
                                                                       If(ComboLoader_Garanti_Bankasi(DGV_CEKSENET, 0), 8, 0))))))),
                                                                       If(ToolBar_Min_Max_Change_Chck(DGV_CEKSENET, 0), 2, 0),
                                                                       If(CekSenetRadio_Cek_Giden(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.GidenCek,
                                                                       If(CekSenetRadio_Cek_Gelen(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.GelenCek,
                                                                       If(CekSenetRadio_Cek_Alindi(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Alınan_Çek,
                                                                       If(CekSenetRadio_Cek_Verildi(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Verilen_Çek,
                                                                       If(CekSenetRadio_Senet_Alindi(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.Alınan_Senet,
                                                                       If(CekSenetRadio_Senet_Verildi(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet,
                                                                       If(ComboLoader_Garanti_Bankasi(DGV_CEKSENET, 0), Cls_CekSenet.Cek_Senet_Hareket_Tipi.Garanti_Bankasi_Kıymetleri, 0)))))))})


        Dim Orjinal_DataSet = CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET)

        ' SelectedRows(0) needs at least one selected row, otherwise the indexer throws before any
        ' form is created.
        Dim tablo = ds_Grid_Delete(ds_DataSource(Orjinal_DataSet, 0), DGV_CEKSENET.SelectedRows(0).Index)

        ' A second load is taken after ds_Grid_Delete, and both the recall check and the status
        ' message below read this copy rather than Orjinal_DataSet.
        Dim Orjinal_DataSet2 = CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET)

        ' When the recall check equals the resource-derived value, the row's SenetSiraNo cell is
        ' shown in LABEL_FORMBILGI with the not-found text, and the handler returns.
        If Cek_Senet_Yeni_Tur_Modulu_Recall_Combo_Load(Orjinal_DataSet2) = DbValue(My.Resources.SatirYok) Then
            Status_Bar_Message(Orjinal_DataSet2.Tables(DbValue(My.Resources.SatirYok)).Rows(DbValue(My.Resources.SatirYok)).Item(SenetSiraNo).ToString, DbValue(My.Resources.SatirYok), My.Resources.Kayitbulunamadi, LABEL_FORMBILGI)
            Exit Sub
        End If

        ''Alınan Ödemelerden Sonra Çekleri Alındı Diyoruz....Dikkat

        Dim PersonelAktar As CEK_SENET_HAREKET_EKLE = Aktarim_Nesnesi_Doldur()
        ' Each of these three calls reloads the grid data and takes the selected row's index. They
        ' fill the form's fields, then its Button_KayitAc, then its Combo_Cari, all before the
        ' form is shown.
        Cls_PersonelNesneAktar.PersonelNesneBilgileriAktar(CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET), DGV_CEKSENET.SelectedRows(DbValue(My.Resources.SatirYok)).Index, GridDataFormat.Normal)
        Cls_PersonelNesneAktar.PersonelNesneAktarimiGrupla(PersonelAktar.Button_KayitAc, CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET), DGV_CEKSENET.SelectedRows(DbValue(My.Resources.SatirYok)).Index, GridDataFormat.Normal)
        Cls_PersonelNesneAktar.PersonelNesneCmbLoading(PersonelAktar.Combo_Cari, CekSenet.CEK_SENET_COMBO_LOAD(DGV_CEKSENET), MsgBoxStyle.DefaultButton3, DGV_CEKSENET.SelectedRows(DbValue(My.Resources.SatirYok)).Index, GridDataFormat.Normal)

        ' Each of the three blocks below overwrites ComboVeriGetir, and every branch of the last
        ' block sets Cirolu_Verilen_Çek. So when the form opens, that is the value left in
        ' ComboVeriGetir.
        If CekSenetRadio_Senet_Alindi(DGV_CEKSENET, 2) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Bordro_Alınan_Senet
        ElseIf ComboVeriGetir_CekAlinacakPortfoy(DGV_CEKSENET, 36) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Alınan_Senet
        ElseIf ComboVeriGetir_CekAlinacakPortfoy(DGV_CEKSENET, 36) = False Then
            ' Answering No ends the handler without opening the form, while Yes goes on with
            ' Alınan_Senet.
            If MsgBox(My.Resources.Portfoytanelcekcikiyor, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Alınan_Senet
        Else
            If MsgBox(My.Resources.YanlisBordrolartikrar, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Alınan_Senet
        End If


        If CekSenetRadio_Senet_Verildi(DGV_CEKSENET, 0) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet
        ElseIf ComboVeriGetir_CekOdenecekPortfoy(DGV_CEKSENET, 35) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet
        ElseIf ComboVeriGetir_CekOdenecekPortfoy(DGV_CEKSENET, 35) = False Then
            If MsgBox(My.Resources.Portfoyaelgitcek, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet
        Else
            If MsgBox(My.Resources.YanlisBordrolartikrar, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet
        End If

        ' Unlike the two blocks above, this one tests column 4, but it uses the same column-35
        ' portfolio check as the Verilen_Senet block.
        If CekSenetRadio_Cek_Verildi(DGV_CEKSENET, 4) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Verilen_Çek
        ElseIf ComboVeriGetir_CekOdenecekPortfoy(DGV_CEKSENET, 35) = True Then
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Verilen_Çek
        ElseIf ComboVeriGetir_CekOdenecekPortfoy(DGV_CEKSENET, 35) = False Then
            If MsgBox(My.Resources.Portfoyaelgitcek, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Verilen_Çek
        Else
            If MsgBox(My.Resources.YanlisBordrolartikrar, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
            ComboVeriGetir = Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cirolu_Verilen_Çek
        End If

        ' The form becomes an MDI child of ANA and is shown before being maximized, so the setup
        ' in the Select Case below runs on a visible form.
        PersonelAktar.MdiParent = ANA
        PersonelAktar.Show()
        PersonelAktar.WindowState = FormWindowState.Maximized

        ' The branch depends on DetaySenetCombo, not on the ComboVeriGetir value set above. A
        ' value matching none of the three cases leaves the combo and the label unchanged.
        Select Case DetaySenetCombo
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Bordro_Alınan_Senet
                ''BORDROLAR TABLASINDAN GELEN VERILERI GRID YE DOLDURALIM...
                UpdateOrderComboBox(PersonelAktar.Combo_Banka, 1, 1)
                Dim SayfaSorgula As Integer = 0
                Dim Satir As DataGridViewRow
                ' The loop stops at the first row that fails the balance check on columns 14 and
                ' 15, which raises SayfaSorgula to 1. It stays 0 only when every row visited
                ' passes.
                For GridRows As Integer = 0 To DGV_CEKSENET.Rows.Count - DbValue(My.Resources.ByteFalse)
                    Satir = CType(DGV_CEKSENET.Rows(GridRows), DataGridViewRow)
                    If BORDRODETAYLARI_BAKIYE_KONTROL(Satir, 14, 15) = False Then
                        SayfaSorgula += 1
                        Exit For
                    End If
                Next

                If SayfaSorgula = 0 Then
                    ' This is reached only when no row failed. The empty Catch swallows any error
                    ' from the lookup, so the label below is still set.
                    Try
                        If DGV_CEKSENET.Rows.Count = DbValue(My.Resources.SatirYok) Then
                            ' The generator receives 27 and the selected row's column 2 value. Its
                            ' dataset then fills the form from the resource-derived row index.
                            Dim Orjinal_DataSet3 = CekSenet.TAHSILAT_ODEME_JENERATOR(27, DGV_CEKSENET.SelectedRows(DbValue(My.Resources.SatirYok)).Cells(2).Value)
                            Cls_PersonelNesneAktar.PersonelNesneBilgileriAktar(Orjinal_DataSet3, DbValue(My.Resources.SatirYok), GridDataFormat.Normal)
                        End If
                    Catch ex As Exception

                    End Try
                End If



                PersonelAktar.LABEL_FORMBILGI.Text = My.Resources.Alinan
            ' The Verilen_Senet case orders the bank combo with 36, and the Garanti case with 4.
            ' The Alınan and Garanti cases both show the Alinan label, and only this case shows
            ' Verilen.
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Verilen_Senet
                ''BORDROLAR TABLASINDAN GELEN VERILERI GRID YE DOLDURALIM...
                UpdateOrderComboBox(PersonelAktar.Combo_Banka, 36, 36)
                PersonelAktar.LABEL_FORMBILGI.Text = My.Resources.Verilen
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Garanti_Bankasi_Kıymetleri
                ''BORDROLAR TABLASINDAN GELEN VERILERI GRID YE DOLDURALIM...
                UpdateOrderComboBox(PersonelAktar.Combo_Banka, 4, 4)
                PersonelAktar.LABEL_FORMBILGI.Text = My.Resources.Alinan
        End Select
    End Sub
End Class
End Namespace
