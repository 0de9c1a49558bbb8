' Looks up one bank account by its ID and copies the row's fields into the BANKA_GOSTER form, then
' can show that form as a modal dialog. The query goes through DATASET_DOLDUR on the Class1
' instance held by this class. The selected ID is stored in ElleFen.SelectionLoader.dpi, and
' KART_ACILIS_TIPI is set just before the dialog opens, so code reading those values during the
' dialog sees this account in edit mode.
Namespace TorvoRio
Public Class Cls_Banka
    Private SINIF_NESNESI As New Class1

    ''' <summary>
    ''' The form is filled whether or not FORMU_AC is True; only the modal display depends on it.
    ''' </summary>
    Sub BANKA_KART_BILGILERI_GOSTER(ByVal BANKA_ID As Long, ByVal FORMU_AC As Boolean, ByVal BANKAKARTIGECISBUTTON As Boolean)
        Dim Ds_Banka As New DataSet
        Ds_Banka = SINIF_NESNESI.DATASET_DOLDUR("SELECT * FROM BANKA WHERE ID=" & BANKA_ID & " ")

        ' With no matching row, a message box is the only effect, and the form and shared state
        ' stay as they were.
        If Ds_Banka.Tables(0).Rows.Count = 0 Then
            MsgBox(Dil.Mesaj_42, vbOKOnly + vbCritical, PROGRAM_ADI)
        Else
            With BANKA_GOSTER
                ' CStr fails on a DBNull column, so each column read here must hold a value.
                ElleFen.SelectionLoader.dpi.BANKA_SECILEN_BANKA_ID = CStr(Ds_Banka.Tables(0).Rows(0).Item("ID"))
                .Text_BankaAdi.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("ADI"))
                .Text_HesapAdi.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("HESAP_ADI"))
                .Text_Sube.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("SUBE_KODU"))
                .Combo_HesapTuru.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("TUR"))
                .LBL_DOVIZ_TURU.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("DOVIZ_TURU"))
                .LBL_OZEL_KODU.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("OZELKOD"))
                .LBL_SUBE_ACILIS_TARIHI.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("SUBE_ACILIS_TARIHI"))
                .LBL_ACIKLAMA.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("ACIKLAMA"))
                .LblCariHesapID.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("CARI_ID"))
                ' SUBE_KODU fills both the branch box and TxtBankaDefter.
                .TxtBankaDefter.Text = CStr(Ds_Banka.Tables(0).Rows(0).Item("SUBE_KODU"))
                .BANKA_ADI = CStr(Ds_Banka.Tables(0).Rows(0).Item("ADI"))

                ' A value of 0 checks Aktif and 1 checks Pasif. Any other byte leaves both radio
                ' buttons unchanged.
                Dim KAPALI_HESAP As Byte = CByte(Ds_Banka.Tables(0).Rows(0).Item("KAPALI_HESAP"))
                If KAPALI_HESAP = 0 Then
                    .Option_Aktif.Checked = True
                ElseIf KAPALI_HESAP = 1 Then
                    .Option_Pasif.Checked = True
                End If

                ' The query returns one table: the account's row carries its balance. Without
                ' exactly one row, the three boxes keep their earlier text, which is still
                ' reformatted below.
                If Ds_Banka.Tables(0).Rows.Count = 1 Then
                    Dim Dr_Bakiye As DataRow = Ds_Banka.Tables(0).Rows(0)
                    BANKA_GOSTER.Label_ToplamYatirilan.Text = CStr(Dr_Bakiye.Item("TOPLAM_YATIRILAN"))
                    BANKA_GOSTER.Label_ToplamCekilen.Text = CStr(Dr_Bakiye.Item("TOPLAM_CEKILEN"))
                    BANKA_GOSTER.Label_KalanBakiye.Text = CStr(Dr_Bakiye.Item("BAKIYE"))
                    Dr_Bakiye = Nothing
                End If

                ' Two decimals, with a leading zero, a minus sign instead of parentheses, and
                ' digit grouping. For example, 1234.5 becomes "1,234.50" under a comma-grouping
                ' culture, and -5 becomes "-5.00".
                BANKA_GOSTER.Label_ToplamYatirilan.Text = FormatNumber(BANKA_GOSTER.Label_ToplamYatirilan.Text, 2, TriState.True, TriState.False, TriState.True)
                BANKA_GOSTER.Label_ToplamCekilen.Text = FormatNumber(BANKA_GOSTER.Label_ToplamCekilen.Text, 2, TriState.True, TriState.False, TriState.True)
                BANKA_GOSTER.Label_KalanBakiye.Text = FormatNumber(BANKA_GOSTER.Label_KalanBakiye.Text, 2, TriState.True, TriState.False, TriState.True)

                If BANKAKARTIGECISBUTTON = True Then
                    .Button_Onceki.Enabled = True
                    .Button_Sonraki.Enabled = True
                Else
                    .Button_Onceki.Enabled = False
                    .Button_Sonraki.Enabled = False
                End If

                If FORMU_AC = True Then
                    ' The mode is set before ShowDialog, which blocks until the form closes.
                    KART_ACILIS_TIPI = KART_ACILIS_TURU.KAYIT_DUZELT
                    BANKA_GOSTER.ShowDialog()
                End If
            End With
        End If
    End Sub
End Class
End Namespace
