' An edit form for a single bank card record. Save checks that the code and bank name are filled.
' It checks the code against the database only when BANKA_SORGULAT is set, writes an operation log
' entry, and then inserts or updates the card depending on KART_ACILIS_TIPI. After a successful
' save it refreshes the list on BANKA_ANA and hides itself. The previous and next buttons move the
' selection in BANKA_ANA.DGV_BANKA and reload the fields through T_Banka, so the grid on that form
' must have a current row.
Namespace TorvoRio
Public Class BANKA_GOSTER
    Dim MAKBUZ As New Class1
    ''' <summary>
    ''' When True, saving first queries for an existing record with the entered code. It is set on
    ''' load and whenever Text_Kodu differs from SATIRID.
    ''' </summary>
    Dim BANKA_SORGULAT As Boolean
    ''' <summary>
    ''' Compared with Text_Kodu on every text change. An exact match clears BANKA_SORGULAT, so the
    ''' duplicate-code query is skipped.
    ''' </summary>
    Friend SATIRID As String
    Dim T_Banka As New Cls_Banka

    Private Sub BANKA_GOSTER_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Maps keyboard shortcuts to the form's buttons and focus movement: Esc, Enter, Alt+F12,
    ''' PageUp, PageDown and Shift+F2.
    ''' </summary>
    Private Sub BANKA_GOSTER_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then Me.Close()
        If e.Control = True And e.KeyData = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        If e.Alt = True And e.KeyData = Keys.F12 Then Button_Kaydet.PerformClick()
        If e.KeyData = Keys.PageUp Then Button_Onceki.PerformClick()
        If e.KeyData = Keys.PageDown Then Button_Sonraki.PerformClick()
        If e.KeyData = Keys.Enter Then Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        If e.Shift = True And e.KeyData = Keys.F2 Then Button_KodUret.PerformClick()
    End Sub

    Private Sub BANKA_GOSTER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        ' Until the code text changes, a save always runs the duplicate-code query.
        BANKA_SORGULAT = True
        Combo_HesapTuru.Kilitli = False
    End Sub

    Private Sub Text_Kodu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_Kodu.TextChanged
        If Text_Kodu.Text <> SATIRID Then
            BANKA_SORGULAT = True
        Else
            BANKA_SORGULAT = False
        End If
    End Sub

    Private Sub Button_Sonraki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sonraki.Click
        ' Nothing happens on the last row. For example, with 5 rows and current index 4, 4 < 4 is
        ' False.
        If (BANKA_ANA.DGV_BANKA.CurrentRow.Index < BANKA_ANA.DGV_BANKA.Rows.Count - 1) = False Then
        Else
            ' Keeps the current column and moves one row down.
            BANKA_ANA.DGV_BANKA.CurrentCell = BANKA_ANA.DGV_BANKA.Item(BANKA_ANA.DGV_BANKA.CurrentCell.ColumnIndex, BANKA_ANA.DGV_BANKA.CurrentRow.Index + 1)
            ' The first cell is used as the record id. It goes through CInt later, so it must be
            ' numeric.
            SECILIKAYIT = CStr(BANKA_ANA.DGV_BANKA.CurrentRow.Cells(0).Value)
            Dim DS As New DataSet
            ' If the query returns no rows, the sub exits without reloading. Otherwise the loop
            ' condition holds after the first pass, so the body runs once.
            Do
                DS = ElleFen.SorguDataSet("" & Replace(SECILIKAYIT, "'", "''") & "")
                If DS.Tables(0).Rows.Count = 0 Then Exit Sub
            Loop Until DS.Tables(0).Rows.Count <> 0
            T_Banka.BANKA_KART_BILGILERI_GOSTER(CInt(SECILIKAYIT), True, False)
        End If
    End Sub

    Private Sub Button_Onceki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Onceki.Click
        ' Index 0 is the first row, so there is no previous row and nothing happens.
        If BANKA_ANA.DGV_BANKA.CurrentRow.Index < 1 Then
        Else
            BANKA_ANA.DGV_BANKA.CurrentCell = BANKA_ANA.DGV_BANKA.Item(BANKA_ANA.DGV_BANKA.CurrentCell.ColumnIndex, BANKA_ANA.DGV_BANKA.CurrentRow.Index - 1)
            SECILIKAYIT = CStr(BANKA_ANA.DGV_BANKA.CurrentRow.Cells(0).Value)
            Dim DS As New DataSet
            Do
                DS = ElleFen.SorguDataSet("" & Replace(SECILIKAYIT, "'", "''") & "")
                If DS.Tables(0).Rows.Count = 0 Then Exit Sub
            Loop Until DS.Tables(0).Rows.Count <> 0
            T_Banka.BANKA_KART_BILGILERI_GOSTER(CInt(SECILIKAYIT), True, False)
        End If
    End Sub

    Private Sub Button_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        Dim DS As DataSet
        Dim DURUM As Byte
        ' In VB, an empty string compares equal to Nothing, so blank text triggers this warning.
        If Text_Kodu.Text = Nothing Then
            MsgBox("", MsgBoxStyle.Exclamation, "")
            Text_Kodu.Focus()
        ElseIf Text_BankaAdi.Text = Nothing Then
            MsgBox("", MsgBoxStyle.Exclamation, "")
            Text_BankaAdi.Focus()
        Else
            If BANKA_SORGULAT Then
                DS = New DataSet
                DS = ElleFen.SorguDataSet("" & Replace(Text_Kodu.Text, "'", "''") & "")
                ' Any row returned for the entered code counts as a duplicate, and the save stops
                ' before anything is written.
                If DS.Tables(0).Rows.Count <> 0 Then
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Kodu.Focus()
                    Text_Kodu.SelectAll()
                    Exit Sub
                End If
            End If
            ISLEM_BILGI = ElleFen.SelectionLoader.IslemAdiGetir(Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle)
            Try
                ' The log entry is written before the insert or update, so it remains even if the
                ' later call throws.
                ESKI_KAYIT = ElleFen.SelectionLoader.SonNumaraGetir(CInt(SECILIKAYIT), "", "")
                ElleFen.SelectionLoader.IslemKaydet("", "", Class_KayitGoster.ISLEM_BILGI_ID.BANKA___Banka_Karti_Ekle, ISLEM_TURU.KAYDET, ESKI_KAYIT, Nothing, KULLANICI_ADI_SOYADI)
                ' DURUM stays 0 if neither option is checked, so CBool(DURUM) gives False. A value
                ' of 1 gives True.
                If Option_Aktif.Checked Then DURUM = 1
                If Option_Pasif.Checked Then DURUM = 0
                If KART_ACILIS_TIPI = KART_ACILIS_TURU.YENI_KAYIT Then
                    ElleFen.SelectionLoader.dok.BANKA_KARTI_EKLE(Text_Kodu.Text, Text_BankaAdi.Text, Text_HesapAdi.Text, Text_HesapNo.Text, Text_IbanNo.Text, Combo_HesapTuru.Text, Text_Sube.Text, Text_Telefon.Text, Text_Adres.Text, "", CBool(DURUM))
                Else
                    ElleFen.SelectionLoader.dok.BANKA_KARTI_GUNCELLE(CInt(SECILIKAYIT), "", Text_Kodu.Text, Text_BankaAdi.Text, Text_HesapAdi.Text, Text_HesapNo.Text, Text_IbanNo.Text, Combo_HesapTuru.Text, Text_Sube.Text, Text_Telefon.Text, Text_Adres.Text, "", CBool(DURUM))
                End If
            Catch ex As Exception
                Exit Sub
            End Try
            ' Re-runs the query on BANKA_ANA so the grid shows the saved card.
            BANKA_ANA.BTN_SORGULA.PerformClick()
            MsgBox("", MsgBoxStyle.Information, PROGRAM_ADI)
            ISLEM_BITIR()
            Me.Visible = False
        End If
    End Sub

    Private Sub Button_KodUret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_KodUret.Click
        ' Assigning the generated code fires Text_Kodu_TextChanged, which recomputes
        ' BANKA_SORGULAT against SATIRID.
        Text_Kodu.Text = ElleFen.SelectionLoader.dok.BANKA_KODU_URET
        Combo_HesapTuru.Focus()
    End Sub

    Private Sub Text_Telefon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_Telefon.TextChanged
        ' Runs on every edit, including edits made by the formatting call itself.
        MAKBUZ.TELEFON_FORMATLA(Text_Telefon, "")
    End Sub

    Private Sub Text_Telefon_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Telefon.KeyPress
        MAKBUZ.SADECE_RAKAM(Text_Telefon, sender, e)
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        ' Hides instead of closing, so the control values stay on the instance.
        Me.Hide()
    End Sub


End Class
End Namespace
