' Runs a two-step email verification dialog. Button_Gonder_Click gets a code from MSQL, rejects an
' address MSQL reports as already used, has MSQL store the code, then mails it through
' MAIL_GONDER. Button_Kaydet_Click passes the typed code to MSQL for confirmation and, on success,
' updates the main form ANA according to VERI_TABANI_TURU before disposing this form.
Namespace TorvoRio
Public Class DOGRULA
    Dim MSQL As New Class_MSQL
    ''' <summary>
    ''' Cleared at the start of each send attempt and set to the code only once the mail has gone
    ''' out, so it stays empty after any failed attempt.
    ''' </summary>
    Dim GONDERILEN_KOD As String = ""

    ''' <summary>
    ''' Builds a plain-text message whose body has FIRMA_ADI, a user name and the code. When
    ''' VERI_TABANI_TURU is neither 1 nor 2 the body stays empty.
    ''' </summary>
    Private Function MAIL_GONDER(MAIL_ADRESI As String, KOD As String) As Boolean
        Dim SONUC As Boolean
        Dim ICERIK As String = ""
        If VERI_TABANI_TURU = 1 Then
            ICERIK = FIRMA_ADI & " - " & My.Forms.ANA.LABEL_KULLANICI.Text & " Doğrulama Kodunuz : " & KOD
        ElseIf VERI_TABANI_TURU = 2 Then
            ICERIK = FIRMA_ADI & " - " & KULLANICI_ADI_SOYADI & " Doğrulama Kodunuz : " & KOD
        End If

        Dim Mail As New System.Net.Mail.MailMessage
        Mail.Subject = "ÖRNEK YAZILIM DOĞRULAMA KODU"
        Mail.To.Add(MAIL_ADRESI)
        Mail.From = New System.Net.Mail.MailAddress("dogrulama@mail.example")
        Mail.Body = ICERIK
        Mail.IsBodyHtml = False

        Dim SMTP_AYAR As New System.Net.Mail.SmtpClient("smtp.mail.example", 587)
        SMTP_AYAR.EnableSsl = True
        ' The SmtpClient timeout is in milliseconds, so Send may block the caller for up to 100
        ' seconds.
        SMTP_AYAR.Timeout = 100000
        SMTP_AYAR.UseDefaultCredentials = False
        SMTP_AYAR.Credentials = New System.Net.NetworkCredential("dogrulama@mail.example", "SMTP_SIFRE")
        SMTP_AYAR.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.Network

        ' Any send exception is caught and reported only as False, so callers never see the cause.
        Try
            SMTP_AYAR.Send(Mail)
            SONUC = True
        Catch ex As Exception
            SONUC = False
        End Try
        Return SONUC
    End Function

    Private Sub Button_Gonder_Click(sender As Object, e As EventArgs) Handles Button_Gonder.Click
        Dim MAIL_ADRESI As String = Trim(TEXT_MAIL.Text)
        If TEXT_MAIL.Text = "" Then
            MsgBox("E-Posta adresini giriniz!", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            GONDERILEN_KOD = ""
            ' The code is drawn before the duplicate-address check, so a code is fetched even when
            ' the address is then rejected.
            Dim KOD As String = MSQL.FIRMA_MAIL_DOGRULAMA_RANDOM_AL()
            Dim BAGLANTI As String = ""
            If VERI_TABANI_TURU = 1 Then
                BAGLANTI = ElleFen.SelectionLoader.userDataToken
            ElseIf VERI_TABANI_TURU = 2 Then
                BAGLANTI = MS_BAGLANTI
            End If

            If MSQL.FIRMA_MAIL_DOGRULAMA_ONCEDEN_KULLANILMIS(TEXT_MAIL.Text) Then
                MsgBox("Bu e-posta adresi zaten kayıtlı!", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Else
                ' The code is stored before the mail is sent, so a later send failure leaves a
                ' stored code that the user never received.
                If MSQL.FIRMA_MAIL_DOGRULAMA_KODU_OLUSTUR_GONDER(ElleFen.SelectionLoader.dmv, TEXT_MAIL.Text, KOD) = False Then
                    MsgBox("Doğrulama kodu kaydedilemedi!", MsgBoxStyle.Critical, MESAJ_BASLIGI)
                Else
                    If MAIL_GONDER(TEXT_MAIL.Text, KOD) = False Then
                        MsgBox("Posta Gönderilemedi!", MsgBoxStyle.Critical, MESAJ_BASLIGI)
                    Else
                        TEXT_DOGRULA.Focus()
                        MsgBox("Doğrulama kodu e-posta adresinize gönderildi.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                        GONDERILEN_KOD = KOD
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Whether the typed code is right is decided by MSQL alone, from dmv and the entered text.
    ''' </summary>
    Private Sub Button_Kaydet_Click(sender As Object, e As EventArgs) Handles Button_Kaydet.Click
        Dim KOD As String = Trim(TEXT_DOGRULA.Text)
        If TEXT_DOGRULA.Text = "" Then
            MsgBox("Doğrulama kodunu giriniz!", MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
        Else
            Dim BAGLANTI As String = ""
            If VERI_TABANI_TURU = 1 Then
                BAGLANTI = ElleFen.SelectionLoader.userDataToken
            ElseIf VERI_TABANI_TURU = 2 Then
                BAGLANTI = MS_BAGLANTI
            End If

            If MSQL.FIRMA_DOGRULAMA_KODU_ONAYLA_KAYDET(ElleFen.SelectionLoader.dmv, TEXT_DOGRULA.Text) Then
                MsgBox("Doğrulama işlemi tamamlandı.", MsgBoxStyle.Information, MESAJ_BASLIGI)
                If VERI_TABANI_TURU = 1 Then
                    My.Forms.ANA.PANEL_DOGRULAMA.Visible = False
                ElseIf VERI_TABANI_TURU = 2 Then
                    ' Copies the verified address into ANA, locks that field, hides its verify
                    ' button and sets MAIL_DOGRULANDI.
                    My.Forms.ANA.TEXT_MAIL_ADRESI.Text = TEXT_MAIL.Text
                    My.Forms.ANA.TEXT_MAIL_ADRESI.ReadOnly = True
                    My.Forms.ANA.Button_Dogrula.Visible = False
                    MAIL_DOGRULANDI = True
                End If
                ' Hides and disposes the form only after a successful confirmation; a wrong code
                ' keeps it open for another try.
                Me.Visible = False
                Me.Dispose()
            Else
                MsgBox("Doğrulama kodu hatalı!", MsgBoxStyle.Critical, MESAJ_BASLIGI)
                TEXT_DOGRULA.Focus()
            End If
        End If
    End Sub

    Private Sub DOGRULA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Visible = False : Me.Dispose()
    End Sub

    ''' <summary>
    ''' FIRMA_ADI is copied only into a local variable, so loading changes no state.
    ''' </summary>
    Private Sub DOGRULA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Actvity As String = ""
        Actvity = FIRMA_ADI
    End Sub

    Private Sub TEXT_MAIL_TextChanged(sender As Object, e As EventArgs) Handles TEXT_MAIL.TextChanged
    End Sub
End Class
End Namespace
