' Sends an HTML notification mail over SMTP on port 587 with SSL, a 20-second timeout and fixed
' credentials. It returns True when Send succeeds and False when Send throws; that exception is
' not passed on.
Imports System.Net
Imports System.Net.Mail

Namespace ElleFen
Module MailServisi

    Public Function BilgiMailiGonder(ByVal aliciMail As String, ByVal mesaj As String) As Boolean
        Dim sonuc As Boolean
        Dim icerik As String = ""
        ' dnz 0 uses the trimmed, upper-cased My.Settings.FirmaAdi as the second line and 1 uses
        ' SelectionLoader.dmw; any other value leaves the body empty.
        If SelectionLoader.dnz = 0 Then
            icerik = Bilgilendirme.servis_SqlString & "<br>" & UCase(Trim(My.Settings.FirmaAdi)) & "<br>" & mesaj
        ElseIf SelectionLoader.dnz = 1 Then
            icerik = Bilgilendirme.servis_SqlString & "<br>" & SelectionLoader.dmw & "<br>" & mesaj
        End If
        Dim Mail As New MailMessage()
        Mail.Subject = "BİLGİLENDİRME"
        ' An invalid address throws here, before the Try, so the exception propagates instead of
        ' returning False.
        Mail.To.Add(aliciMail)
        Mail.From = New MailAddress("bildirim@mailserver.example")
        Mail.Body = icerik
        Mail.IsBodyHtml = True

        Dim SmtpMail As New SmtpClient("smtp.mailserver.example", 587)
        SmtpMail.EnableSsl = True
        SmtpMail.Timeout = 20000
        SmtpMail.UseDefaultCredentials = False
        SmtpMail.Credentials = New NetworkCredential("bildirim@mailserver.example", "SMTP_PASSWORD")
        SmtpMail.DeliveryMethod = SmtpDeliveryMethod.Network
        Try
            SmtpMail.Send(Mail)
            sonuc = True
        Catch ex As Exception
            Dim hata As Exception = ex
            sonuc = False
        Finally
            SmtpMail.Dispose()
            Mail.Dispose()
        End Try
        Return sonuc
    End Function

End Module
End Namespace
