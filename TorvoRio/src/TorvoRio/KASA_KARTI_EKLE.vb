' Runs the add-or-edit form for a cash box card, which has a code, a name and an active or passive
' state. In mode 0 it fills in a generated code, checks that neither the code nor the name already
' exists, logs the operation and inserts the card. In mode 1 it re-checks only the fields whose
' text differs from the ilk_ baseline values, then logs and updates the selected record. After a
' successful save, the form refreshes the box list, repopulates the KASA_KARTLARI form according
' to where the card was opened from, and disposes itself.
Imports ElleFen

Namespace TorvoRio
Public Class KASA_KARTI_EKLE

#Region "FORM AYARLARI"
    Dim Gonder_Cls_Kasalar As Class1 = New Class1
    Friend ilk_Kodu As String = ""
    Friend ilk_KasaAdi As String = ""
    ''' <summary>
    ''' Each flag is True while its box's text differs from the matching ilk_ value; in mode 1 these
    ''' flags decide which duplicate lookups run.
    ''' </summary>
    Private Yeni_Kodu, Yeni_KasaAdi As Boolean

#End Region

#Region "FORM ACILIS-KAPANIS-YUKLENIS"

    Private Sub KASA_KARTI_EKLE_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Only the None and UserClosing close reasons dispose the form here; any other close
        ' reason follows the default close path.
        Select Case e.CloseReason
            Case System.Windows.Forms.CloseReason.None
                Me.Dispose(True)
            Case System.Windows.Forms.CloseReason.UserClosing
                Me.Dispose(True)
        End Select

    End Sub

    Private Sub KASA_KARTI_EKLE_KeyUp(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.KeyCode = Keys.Escape Then Me.Close()

        If e.Shift And e.KeyCode = Keys.Up Then
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        End If

        ' And binds before Or, so Ctrl+S saves and F2 alone also saves.
        If e.Control And e.KeyCode = Keys.S Or e.KeyCode = Keys.F2 Then Button_Kaydet.PerformClick()

        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

        If e.Alt And e.KeyCode = Keys.K Then Button_KodUret.PerformClick()

    End Sub

    Private Sub KASA_KARTI_EKLE_LOAD(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        ' Assigning the generated code raises Text_Kodu.TextChanged, so Yeni_Kodu is compared
        ' against ilk_Kodu right away.
        If Kasa_Karti_Modu = 0 Then
            Text_Kodu.Text = SelectionLoader.doi.KASA_KODU_URET
            LABEL_FORMBILGI.Text = ""
            Me.Text = ""
            LABEL_FORMBILGI.Text = ""
            Text_KasaAdi.Focus()
        End If
    End Sub

#End Region

#Region "KOD VE RAKAMSAL ALANLAR BURADA KONTROL EDÝLÝR"

    Private Sub YaziAlani_TextChanged(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles Text_Kodu.TextChanged
        ' If ilk_Kodu is "A1" and the box reads "A1 ", the flag is True; Kaydet_Click trims first,
        ' which refires this handler and sets it back to False.
        If Text_Kodu.Text <> ilk_Kodu Then
            Yeni_Kodu = True
        ElseIf Text_Kodu.Text = ilk_Kodu Then
            Yeni_Kodu = False
        End If
    End Sub

    Private Sub YaziAlani_TextChanged2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_KasaAdi.TextChanged
        If Text_KasaAdi.Text <> ilk_KasaAdi Then
            Yeni_KasaAdi = True
        ElseIf Text_KasaAdi.Text = ilk_KasaAdi Then
            Yeni_KasaAdi = False
        End If
    End Sub

#End Region

#Region "Kart üret_Kaydet_Vazgeç"

    Private Sub KartUret_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_KodUret.Click
        Text_Kodu.Text = SelectionLoader.doi.KASA_KODU_URET
        Text_KasaAdi.Focus()
    End Sub

    Private Sub KodVer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_Kodu.DoubleClick
        KodVerPage(Me)
    End Sub

    Private Sub Vazgec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Dispose(True)
    End Sub

#End Region

#Region "KAYDET BUTONU"

    Private Sub Kaydet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        ' Trimming rewrites both boxes, which refires the TextChanged handlers, so the Yeni_ flags
        ' match the trimmed values before the mode 1 checks read them.
        Text_Kodu.Text = Trim(Text_Kodu.Text)
        Text_KasaAdi.Text = Trim(Text_KasaAdi.Text)

        Dim Aktif As Boolean
        ' If neither option is checked, Aktif keeps the Boolean default, False.
        If Option_Aktif.Checked Then Aktif = True
        If Option_Pasif.Checked Then Aktif = False

        Dim Ds As DataSet = New DataSet
        Try
            If Kasa_Karti_Modu = 0 Then
                If Text_Kodu.Text = Nothing Then
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Kodu.Focus()
                    Exit Sub
                End If
                If Text_KasaAdi.Text = Nothing Then
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_KasaAdi.Focus()
                    Exit Sub
                End If

                ' Each single quote is doubled so the text can sit inside a quoted SQL literal;
                ' any returned row counts as a duplicate and stops the save with the offending box
                ' selected.
                Ds = ElleFen.SorguDataSet("" & Replace(Text_Kodu.Text, "'", "''") & "")
                If Ds.Tables(0).Rows.Count > 0 Then
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Kodu.Focus()
                    Text_Kodu.SelectAll()
                    Exit Sub
                End If

                Ds = New DataSet
                Ds = ElleFen.SorguDataSet("" & Replace(Text_KasaAdi.Text, "'", "''") & "")
                If Ds.Tables(0).Rows.Count > 0 Then
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_KasaAdi.Focus()
                    Text_KasaAdi.SelectAll()
                    Exit Sub
                End If

                ' The operation is logged before the card is inserted, so a failure in the insert
                ' still leaves the log entry.
                Islem_Bilgisi = SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Karti_Ekle)
                SelectionLoader.IslemKaydet("", "", Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Karti_Ekle, Islem_Turleri.Kasa, 0, Nothing, "")
                SelectionLoader.doi.KASA_KARTI_EKLE(Text_Kodu.Text, Text_KasaAdi.Text, Aktif)

            ElseIf Kasa_Karti_Modu = 1 Then
                ' An unchanged code is not looked up, so the record being edited cannot match its
                ' own code as a duplicate.
                If Yeni_Kodu Then
                    Ds = ElleFen.SorguDataSet("" & Replace(Text_Kodu.Text, "'", "''") & "")
                    If Ds.Tables(0).Rows.Count > 0 Then
                        MsgBox("", MsgBoxStyle.Exclamation, "")
                        Text_Kodu.Focus()
                        Text_Kodu.SelectAll()
                        Exit Sub
                    End If
                End If

                If Yeni_KasaAdi Then
                    Ds = New DataSet
                    Ds = ElleFen.SorguDataSet("" & Replace(Text_KasaAdi.Text, "'", "''") & "")
                    If Ds.Tables(0).Rows.Count > 0 Then
                        MsgBox("", MsgBoxStyle.Exclamation, "")
                        Text_KasaAdi.Focus()
                        Text_KasaAdi.SelectAll()
                        Exit Sub
                    End If
                End If

                Islem_Bilgisi = SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Karti_Ekle)
                ' The number fetched for Secili_Kayit is attached to the log entry, and the same
                ' Secili_Kayit selects the row that KASA_KARTI_GUNCELLE changes.
                Kayit_ID = SelectionLoader.SonNumaraGetir(Secili_Kayit, "", "")
                SelectionLoader.IslemKaydet("", "", Class_KayitGoster.ISLEM_BILGI_ID.KASA___Kasa_Karti_Ekle, Islem_Turleri.Kasa, Kayit_ID, Nothing, "")
                SelectionLoader.doi.KASA_KARTI_GUNCELLE(Secili_Kayit, "", Text_Kodu.Text, Text_KasaAdi.Text, Aktif)
            End If

            ' The form closes only when the source is Kasa_Listesi or Kasa_Secimi; for any other
            ' source it stays open after saving. It is hidden before the list form is refilled and
            ' then disposed.
            If Kasa_Karti_Kaynagi = Kasa_Karti_Kaynaklari.Kasa_Listesi Then
                MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
                Kasalari_Yenile()
                Me.Visible = False
                Kasa_Listesi_Doldur(My.Forms.KASA_KARTLARI)
                Me.Dispose(True)
            ElseIf Kasa_Karti_Kaynagi = Kasa_Karti_Kaynaklari.Kasa_Secimi Then
                MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
                Kasalari_Yenile()
                Me.Visible = False
                Kasa_Secimi_Doldur(My.Forms.KASA_KARTLARI)
                Me.Dispose(True)
            End If

        Catch ex As Exception
            ' Any exception from the lookups, the logging or the save is shown, and the form stays
            ' open so the user can retry.
            MsgBox(ex.Message, MsgBoxStyle.Critical, PROGRAM_ADI)
        End Try
    End Sub

#End Region

End Class
End Namespace
