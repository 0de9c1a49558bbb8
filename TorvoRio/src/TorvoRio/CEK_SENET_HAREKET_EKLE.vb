' Records one movement of a ÇEK or SENET, where the kind of movement is read from
' ElleFen.SymbolService.bzb and compared with the members of Cls_CekSenet.Cek_Senet_Hareket_Tipi.
' Load uses that value to show one of the kasa, banka or cari combo boxes and to set the captions,
' then fills the combos from the database using shared values such as FIRMA_ID and Kasa_Kodu.
' Saving checks the combo that Load showed, copies the document number into the shared
' CEK_EVRAK_NO and calls the matching Cls_CekSenet method. bzb and the shared codes must be set
' before the form opens, and bzb must stay unchanged while it is open, because Load and save both
' branch on it.
Namespace TorvoRio
Public Class CEK_SENET_HAREKET_EKLE

    Dim CEK_SENET As New Class1
    ''' <summary>
    ''' The one Cls_CekSenet instance for this form; every save path and the record-open button call
    ''' into it.
    ''' </summary>
    Dim ClsCekSenet As New Cls_CekSenet

    ''' <summary>
    ''' Only a close with no stated reason or a close by the user disposes the form here; any other
    ''' close reason, such as a Windows shutdown, matches no case and this handler does nothing.
    ''' </summary>
    Private Sub CEK_SENET_HAREKET_EKLE_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.None
                Me.Dispose(True)
            Case CloseReason.UserClosing
                Me.Visible = False
                Me.Dispose(True)
        End Select
    End Sub

    Private Sub CEK_SENET_HAREKET_EKLE_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape disposes the form directly and posts nothing. Ctrl+S goes through Button_Kaydet,
        ' so it runs the same checks and posting as a mouse click.
        If e.KeyCode = Keys.Escape Then Me.Dispose(True)
        If e.Control = True And e.KeyCode = Keys.S Then Button_Kaydet.PerformClick()
    End Sub

    Private Sub CEK_SENET_HAREKET_EKLE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//Form açılırken merkezi yerleşim 
        FormMerkeziYerlestir(Me, True)

        ' Each kind sets the same things: the Label11 caption, which single combo is visible, the
        ' form heading and the KayitAc button text. A value that matches no case leaves all of
        ' them as the designer set them.
        Select Case ElleFen.SymbolService.bzb
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Kasadan_Tahsilat
                '//Cek Kasadan Tahsilat
                Label11.Text = "KASA"
                Combo_Kasa1.Visible = True
                Combo_Banka.Visible = False
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "ÇEK KASADAN TAHSİLAT"
                Button_KayitAc.Text = "ÇEK KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Kasadan_Odeme
                '//Cek Kasadan Odeme
                Label11.Text = "KASA"
                Combo_Kasa1.Visible = True
                Combo_Banka.Visible = False
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "ÇEK KASADAN ÖDEME"
                Button_KayitAc.Text = "ÇEK KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Bankadan_Tahsilat
                '//Cek Bankada Tahsilat
                Label11.Text = "BANKA"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = True
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "ÇEK BANKADAN TAHSİLAT"
                Button_KayitAc.Text = "ÇEK KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Bankadan_Odeme
                '//Cek Bankada Odeme
                Label11.Text = "BANKA"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = True
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "ÇEK BANKADAN ÖDEME"
                Button_KayitAc.Text = "ÇEK KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Cariye_Ciro
                '//Cek Cariye Ciro
                Label11.Text = "CARİ"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = False
                Combo_Cari.Visible = True
                LABEL_FORMBILGI.Text = "ÇEK CARİYE CİRO"
                Button_KayitAc.Text = "ÇEK KAYDINI AÇ"
            ' The SENET kinds mirror the ÇEK kinds above. They differ only in the heading and in a
            ' button text of SENET KAYDINI AÇ.
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Kasadan_Tahsilat
                Label11.Text = "KASA"
                Combo_Kasa1.Visible = True
                Combo_Banka.Visible = False
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "SENET KASADAN TAHSİLAT"
                Button_KayitAc.Text = "SENET KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Kasadan_Odeme
                Label11.Text = "KASA"
                Combo_Kasa1.Visible = True
                Combo_Banka.Visible = False
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "SENET KASADAN ÖDEME"
                Button_KayitAc.Text = "SENET KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Bankadan_Tahsilat
                Label11.Text = "BANKA"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = True
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "SENET BANKADAN TAHSİLAT"
                Button_KayitAc.Text = "SENET KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Bankadan_Odeme
                Label11.Text = "BANKA"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = True
                Combo_Cari.Visible = False
                LABEL_FORMBILGI.Text = "SENET BANKADAN ÖDEME"
                Button_KayitAc.Text = "SENET KAYDINI AÇ"
            Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Cariye_Ciro
                Label11.Text = "CARİ"
                Combo_Kasa1.Visible = False
                Combo_Banka.Visible = False
                Combo_Cari.Visible = True
                LABEL_FORMBILGI.Text = "SENET CARİYE CİRO"
                Button_KayitAc.Text = "SENET KAYDINI AÇ"
        End Select

        Dim Tablo_Yerel As New DataSet
        Dim Tablo_Cari As New DataSet
        Dim Tablo_Banka As New DataSet
        Dim Tablo_Kasa As New DataSet

        ' Str turns FIRMA_ID into text with a leading space for a non-negative number, so 5 gives
        ' " 5", which the numeric comparison in SQL accepts. When the If below runs, Rows(0)
        ' throws if no company row matched.
        Tablo_Yerel = TabloDoldur("SELECT * FROM SIRKETLER WHERE S_SIRKETKODU=" + Str(FIRMA_ID))
        ' The combos are filled only when CEK_ENT_KAYIT_ACILMASIN is 0. Any other value leaves all
        ' three without a data source.
        If CEK_ENT_KAYIT_ACILMASIN = 0 Then

            ' The cari list holds only the rows whose CARI_KOD equals the company's S_CARIKOD.
            ' Single quotes are doubled, so a code such as O'K becomes O''K inside the SQL
            ' literal.
            Tablo_Cari = TabloDoldur("SELECT * FROM CARI_KARTI WHERE CARI_KOD=" + "'" + Replace(Tablo_Yerel.Tables(0).Rows(0).Item("S_CARIKOD").ToString(), "'", "''") + "'")
            Combo_Cari.DataSource = Tablo_Cari.Tables(0)
            Combo_Cari.DisplayMember = "CARI_ADI"
            Combo_Cari.ValueMember = "CARI_KOD"
            ' SelectedValue is set after ValueMember so that the shared code is matched against
            ' CARI_KOD. The bank and kasa combos below follow the same order.
            Combo_Cari.SelectedValue = CEK_SENET_CARI_KODU

            Tablo_Banka = TabloDoldur("SELECT * FROM BA_BANKA")
            Combo_Banka.DataSource = Tablo_Banka.Tables(0)
            Combo_Banka.DisplayMember = "BA_BANKA_ADI"
            Combo_Banka.ValueMember = "BA_BANKA_KOD"
            Combo_Banka.SelectedValue = Banka_Kodu

            Tablo_Kasa = TabloDoldur("SELECT * FROM KASA")
            Combo_Kasa1.DataSource = Tablo_Kasa.Tables(0)
            Combo_Kasa1.DisplayMember = "KASA_ADI"
            Combo_Kasa1.ValueMember = "KASA_KOD"
            Combo_Kasa1.SelectedValue = Kasa_Kodu

        End If

        ' Copied after the Select so that the window title matches the heading chosen for the
        ' kind.
        Me.Text = LABEL_FORMBILGI.Text

    End Sub

    Private Sub Button_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        Try
            ' Each case checks only the combo that Load made visible for that kind. In VB,
            ' comparing Text with Nothing treats Nothing as an empty string, so an empty combo
            ' text also fails the check. The user then gets a warning, the form stays open and
            ' focus moves to that combo.
            Select Case ElleFen.SymbolService.bzb

                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Kasadan_Tahsilat
                    If Combo_Kasa1.Text = Nothing Then
                        MsgBox("Lütfen kasa seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Kasa1.Focus()
                        Exit Sub
                    End If
                    ' The posting methods take no arguments. The document number is placed in the
                    ' shared CEK_EVRAK_NO instead, and every case keeps this assignment ahead of
                    ' its call.
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.KasadanTahsilat()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Kasadan_Odeme
                    If Combo_Kasa1.Text = Nothing Then
                        MsgBox("Lütfen kasa seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Kasa1.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.CekKasadanOdeme()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Bankadan_Tahsilat
                    If Combo_Banka.Text = Nothing Then
                        MsgBox("Lütfen banka seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Banka.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.CekBankaTahsilat()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Bankadan_Odeme
                    If Combo_Banka.Text = Nothing Then
                        MsgBox("Lütfen banka seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Banka.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.CekBankaOdeme()

                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Cek_Cariye_Ciro
                    If Combo_Cari.Text = Nothing Then
                        MsgBox("Lütfen cari seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Cari.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.CekCariCiro()

                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Kasadan_Tahsilat
                    If Combo_Kasa1.Text = Nothing Then
                        MsgBox("Lütfen kasa seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Kasa1.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.SenetKasadanTahsilat()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Kasadan_Odeme
                    If Combo_Kasa1.Text = Nothing Then
                        MsgBox("Lütfen kasa seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Kasa1.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.SenetKasadanOdeme()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Bankadan_Tahsilat
                    If Combo_Banka.Text = Nothing Then
                        MsgBox("Lütfen banka seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Banka.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.SenetBankaTahsilat()
                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Bankadan_Odeme
                    If Combo_Banka.Text = Nothing Then
                        MsgBox("Lütfen banka seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Banka.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.SenetBankaOdeme()

                Case Cls_CekSenet.Cek_Senet_Hareket_Tipi.Senet_Cariye_Ciro
                    If Combo_Cari.Text = Nothing Then
                        MsgBox("Lütfen cari seçiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "UYARI")
                        Combo_Cari.Focus()
                        Exit Sub
                    End If
                    CEK_EVRAK_NO = Text_EvrakNo.Text
                    ClsCekSenet.SenetCariCiro()

            End Select

        Catch ex As Exception
            ' Any failure in posting shows its message and leaves. The form stays open, and the success
            ' message, the account update and the list refresh are all skipped.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "UYARI")
            Exit Sub
        End Try

        ' Reached only when no exception was raised. If bzb matched no case, nothing was posted,
        ' yet this message still shows. CariKartiGunceller runs outside the Try, so an error there
        ' is not caught by the handler above.
        MsgBox("Kayıt işlemi tamamlandı.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MESAJ_BASLIGI)
        CariKartiGunceller()
        Me.Visible = False
        Me.Dispose(True)
        ' Runs after this form is disposed. When the caller flag is 1, the query button on the
        ' CEK_SENET_ANA form is clicked so that its query runs again.
        If CekSenetCagiranForm = 1 Then My.Forms.CEK_SENET_ANA.BTN_SORGULA.PerformClick()

    End Sub

    ''' <summary>
    ''' Cancel posts nothing; it hides and then disposes the form, as Escape does.
    ''' </summary>
    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Visible = False
        Me.Dispose(True)
    End Sub

    Private Sub Button_KayitAc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_KayitAc.Click
        ' Opens the record for the shared FIRMA_ID and CEK_NUMARASI. The SENET kinds make the same
        ' call; for them only the button text differs.
        ClsCekSenet.CekGetir(FIRMA_ID, CEK_NUMARASI)
    End Sub
End Class
End Namespace
