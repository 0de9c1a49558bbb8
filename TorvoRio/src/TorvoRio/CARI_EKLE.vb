' A Windows Forms dialog for adding an account card. On load it puts a generated code in Text_Kodu
' and fills the group combo from a query. Keyboard shortcuts move focus or trigger the form's
' buttons. Saving trims and requires the code and title, then runs up to three duplicate lookups,
' each of which stops the save at the offending field. It then logs the operation and calls
' CARI_KARTI_EKLE. Afterwards KAYIT_MODU and Check_Temizle decide whether the form is handed to
' Ayarlar_Serilestir or cleared for another entry, and CARI_ANA's BTN_SORGULA is clicked in every
' completed branch.
Namespace TorvoRio
Public Class CARI_EKLE
    Dim D As New Class1

    ''' <summary>
    ''' Rebuilds Combo_Grup with a leading blank item, so the reset after saving can select index 0.
    ''' Query results are added only when the first table has rows; otherwise only the blank item
    ''' remains.
    ''' </summary>
    Sub CARI_TANIM_YUKLE()

        Combo_Grup.Items.Clear()
        Combo_Grup.Items.Add("")

        Dim DS As New DataSet
        ' The result replaces the new DataSet, and Tables(0) is read directly, so the query result
        ' must hold at least one table.
        DS = ElleFen.SorguDataSet("")

        If DS.Tables(0).Rows.Count > 0 Then

            D.COMBO_DOLDUR(Combo_Grup, DS, "", False, False)

        End If

    End Sub

    ''' <summary>
    ''' Each check is a separate If, so every matching shortcut in one event fires. Shortcuts reuse
    ''' the buttons' Click handlers through PerformClick, so the same validation runs either way.
    ''' </summary>
    Private Sub CARI_EKLE_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then

            TEMIZLE(Me)

        End If

        If e.Shift And e.KeyCode = Keys.Up Then

            ' The arguments mean backward, tab stops only, nested controls included, and wrap
            ' around: Shift+Up steps back through the tab order.
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

        End If

        If e.Control And e.KeyCode = Keys.S Then

            Button_Kaydet.PerformClick()

        End If

        If e.KeyCode = Keys.Enter Then

            ' Enter moves forward in the tab order and wraps from the last control to the first.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        End If

        If e.Alt And e.KeyCode = Keys.B Then

            Button_BarkodUret.PerformClick()

        End If

        If e.Alt And e.KeyCode = Keys.K Then

            Button_KodUret.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Only these two close reasons reach Ayarlar_Serilestir, with True and False respectively; any
    ''' other reason, such as the user closing the window, runs neither call.
    ''' </summary>
    Private Sub CARI_EKLE_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Select Case e.CloseReason

            Case CloseReason.None
                Ayarlar_Serilestir(Me, True)

            Case CloseReason.ApplicationExitCall
                Ayarlar_Serilestir(Me, False)

        End Select

    End Sub

    Private Sub Text_VergiNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_VergiNo.KeyPress

        D.SADECE_RAKAM(Text_VergiNo, sender, e)

    End Sub

    Private Sub Text_VergiNo_TextChanged(sender As Object, e As EventArgs) Handles Text_VergiNo.TextChanged

        ' Formatting and the 11-character limit apply only while Text_VergiDairesi has text.
        ' MaxLength limits typing but does not shorten text that is already there.
        If Text_VergiDairesi.Text <> "" Then

            D.BICIMLENDIR(Text_VergiNo, "")
            Text_VergiNo.MaxLength = 11

        End If

    End Sub

    Private Sub Text_Faks_TextChanged(sender As Object, e As EventArgs) Handles Text_Faks.TextChanged

        D.BICIMLENDIR(Text_Faks, "")

    End Sub

    Private Sub Text_Faks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_Faks.KeyPress

        D.SADECE_RAKAM(Text_Faks, sender, e)

    End Sub

    Private Sub CARI_EKLE_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' FORM_UZANTI runs first, then the code is generated, labels and caption are cleared, and
        ' the group combo is loaded last.
        FORM_UZANTI(Me, True)

        Text_Kodu.Text = ElleFen.SelectionLoader.doj.CARI_KODU_URET
        LABEL_FORMBILGI.Text = ""
        Me.Text = ""
        LABEL_ISLEMBILGI.Text = ""

        CARI_TANIM_YUKLE()

    End Sub

    Private Sub Text_Bonus_Yuzdesi_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_Bonus_Yuzdesi.KeyPress

        D.SADECE_RAKAM(Text_Bonus_Yuzdesi, sender, e)

    End Sub

    Private Sub Text_Bonus_Yuzdesi_Leave(sender As Object, e As EventArgs) Handles Text_Bonus_Yuzdesi.Leave

        If Text_Bonus_Yuzdesi.Text = "" Then Text_Bonus_Yuzdesi.Text = "0"

        ' The expression reads as (Val < 100) = False, so any value of 100 or more is blanked. For
        ' example, "150" gives 150, the test is False, and the box is cleared, while a blank box
        ' first becomes "0" and stays.
        If Val(Text_Bonus_Yuzdesi.Text) < 100 = False Then Text_Bonus_Yuzdesi.Text = ""

    End Sub

    Private Sub Button_KodUret_Click(sender As Object, e As EventArgs) Handles Button_KodUret.Click

        Text_Kodu.Text = ElleFen.SelectionLoader.doj.CARI_KODU_URET
        ' Also reached through Alt+K and after a save with Check_Temizle checked, so each of those
        ' ends with focus on Text_Yetkili.
        Text_Yetkili.Focus()

    End Sub

    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click

        Ayarlar_Serilestir(Me, True)

    End Sub

    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click

        ' Trimmed text is written back so the checks and the stored values see the same text.
        Text_Kodu.Text = Trim(Text_Kodu.Text)
        Text_Unvani.Text = Trim(Text_Unvani.Text)
        Text_Bonus_Barkodu.Text = Trim(Text_Bonus_Barkodu.Text)

        If Text_Kodu.Text = "" Then

            MsgBox("", MsgBoxStyle.Exclamation, "")
            Text_Kodu.Focus()

        ElseIf Text_Unvani.Text = "" Then

            MsgBox("", MsgBoxStyle.Exclamation, "")
            Text_Unvani.Focus()

        Else

            Dim DS As New DataSet

            If Text_Kodu.Text <> "" Then

                ' Single quotes are doubled before concatenation so a quote typed in the field
                ' stays inside the string literal.
                DS = ElleFen.SorguDataSet("" & Replace(Text_Kodu.Text, "'", "''") & "")

                ' Any returned row means the value is already in use: the field is focused and
                ' selected, and the save stops before anything is logged or inserted.
                If DS.Tables(0).Rows.Count > 0 Then

                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Kodu.Focus()
                    Text_Kodu.SelectAll()
                    Exit Sub

                End If

            End If

            If Text_Unvani.Text <> "" Then

                DS = ElleFen.SorguDataSet("" & Replace(Text_Unvani.Text, "'", "''") & "")

                If DS.Tables(0).Rows.Count > 0 Then

                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Unvani.Focus()
                    Text_Unvani.SelectAll()
                    Exit Sub

                End If

            End If

            ' The barcode is optional, so it is looked up only when something was entered.
            If Text_Bonus_Barkodu.Text <> "" Then

                DS = ElleFen.SorguDataSet("" & Replace(Text_Bonus_Barkodu.Text, "'", "''") & "")

                If DS.Tables(0).Rows.Count > 0 Then

                    MsgBox("", MsgBoxStyle.Exclamation, "")
                    Text_Bonus_Barkodu.Focus()
                    Text_Bonus_Barkodu.SelectAll()
                    Exit Sub

                End If

            End If

            ' Both calls run before the insert and outside the Try, so the history entry is
            ' written even when CARI_KARTI_EKLE throws.
            ISLEM_ID = ISLEM_ID_AL(Class_KayitGoster.ISLEM_BILGI_ID.CARI___Cari_Karti_Ekle)
            ISLEM_GECMISI_EKLE("", "", Class_KayitGoster.ISLEM_BILGI_ID.CARI___Cari_Karti_Ekle, KAYIT_DURUMU.YENI_KAYIT, 0, Nothing, BOS_DEGER)

            ' If neither option is checked, Durum stays False.
            Dim Durum As Boolean = False
            If Option_Aktif.Checked Then Durum = True
            If Option_Pasif.Checked Then Durum = False

            ' A blank percentage here means it was rejected on Leave. The percentage falls back
            ' to "0" because CInt below throws on an empty string, and an empty barcode also falls
            ' back to "0". This runs after the barcode duplicate check, so that "0" is not checked.
            If Text_Bonus_Yuzdesi.Text = "" Then

                If Text_Bonus_Barkodu.Text = "" Then Text_Bonus_Barkodu.Text = "0"
                Text_Bonus_Yuzdesi.Text = "0"

            End If

            Try

                ElleFen.SelectionLoader.doj.CARI_KARTI_EKLE(Text_Kodu.Text, Text_Unvani.Text, Text_Yetkili.Text, Combo_Grup.SelectedValue, Text_Telefon.Text, Text_Faks.Text, Text_Eposta.Text, Text_Adres.Text, Text_Il.Text, Text_Ilce.Text, Text_VergiNo.Text, Text_VergiDairesi.Text, "", Durum, Text_Bonus_Barkodu.Text, CInt(Text_Bonus_Yuzdesi.Text))

            Catch ex As Exception

                ' Any exception from the insert or from CInt is shown, and the method exits
                ' without ISLEM_BITIR and without clearing or hiding the form.
                MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
                Exit Sub

            End Try

            ' When KAYIT_MODU is neither EKLE nor DUZENLE, nothing runs after the insert.
            If KAYIT_MODU = ISLEM_TIPI.EKLE Then

                ' An Indeterminate state matches neither case, so the form is left as it is.
                Select Case Check_Temizle.CheckState

                    Case CheckState.Unchecked
                        ' The form is hidden before the message, and ISLEM_BITIR ends the
                        ' operation before the list refresh and the Ayarlar_Serilestir call, the
                        ' same call Vazgec makes.
                        Me.Visible = False
                        MsgBox("", MsgBoxStyle.Information, MESAJ_BASLIGI)
                        ISLEM_BITIR()
                        My.Forms.CARI_ANA.BTN_SORGULA.PerformClick()
                        Ayarlar_Serilestir(Me, True)

                    Case CheckState.Checked
                        MsgBox("", MsgBoxStyle.Information, MESAJ_BASLIGI)
                        ISLEM_BITIR()
                        ' The code is blanked and then regenerated through Button_KodUret, which
                        ' also moves focus to Text_Yetkili. The remaining fields and Option_Aktif
                        ' are reset for the next entry.
                        Text_Kodu.Text = BOS_DEGER
                        Button_KodUret.PerformClick()
                        Text_Unvani.Text = BOS_DEGER
                        Text_Yetkili.Text = BOS_DEGER
                        Combo_Grup.SelectedIndex = 0
                        Text_Telefon.Text = BOS_DEGER
                        Text_Faks.Text = BOS_DEGER
                        Text_Eposta.Text = BOS_DEGER
                        Text_Adres.Text = BOS_DEGER
                        Text_Il.Text = BOS_DEGER
                        Text_Ilce.Text = BOS_DEGER
                        Text_VergiDairesi.Text = BOS_DEGER
                        Text_VergiNo.Text = BOS_DEGER
                        Text_Bonus_Barkodu.Text = BOS_DEGER
                        Text_Bonus_Yuzdesi.Text = BOS_DEGER
                        Option_Aktif.Checked = True
                        My.Forms.CARI_ANA.BTN_SORGULA.PerformClick()

                End Select

            ElseIf KAYIT_MODU = ISLEM_TIPI.DUZENLE Then

                Me.Visible = False
                MsgBox("", MsgBoxStyle.Information, MESAJ_BASLIGI)
                ISLEM_BITIR()
                My.Forms.CARI_ANA.BTN_SORGULA.PerformClick()
                Ayarlar_Serilestir(Me, True)

            End If

        End If

    End Sub

    Private Sub Text_Bonus_Barkodu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text_Bonus_Barkodu.KeyPress

        D.SADECE_RAKAM(Text_Bonus_Barkodu, sender, e)

    End Sub

    Private Sub Button_Ekle_Grup_Click(sender As Object, e As EventArgs) Handles Button_Ekle_Grup.Click

        ' The group dialog opens only when dof.CARI_TANIMLAR is True.
        If ElleFen.SelectionLoader.dof.CARI_TANIMLAR = False Then

            MsgBox("", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)

        Else

            ' The mode is set before the modal dialog opens. Combo_Grup is not reloaded here,
            ' because CARI_TANIM_YUKLE runs only from Load.
            GRUP_ISLEM_TURU = ISLEM_TIPI.EKLE
            My.Forms.CARI_TANIMLAR.ShowDialog()

        End If

    End Sub
End Class
End Namespace
