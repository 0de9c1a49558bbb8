' Class_Log decides whether the program may run by reading a single stored value from the
' DOGRULAMA table, rewriting it, checking its layout and comparing the date in it with today. A
' counter kept in the VB settings store counts runs between checks. LOG_KONTROL is the entry point
' and calls the row reader before parsing the date. Class_Mesaj loads messages through Class_MSQL
' into its public fields and shows them on the ANA and FORM_MESAJ forms. Read those fields only
' after MESAJ_GETIR has run.
Namespace TorvoRio
Public Class Class_Log

    Private SIFRE_CLS As New Class1

    ''' <summary>
    ''' Run counter loaded from and saved to the settings store by LOG_KONTROL. The 1 is only the
    ''' default used when no setting exists yet.
    ''' </summary>
    Dim MAX_KISI_SAYISI As Long = 1

    Private MSQL_CLS As New Class_MSQL

    ''' <summary>
    ''' Takes characters 1-2, 4-5 and 7-10 and joins them with slashes, whatever separators the
    ''' input had. For example, "05.03.2024 x" becomes "05/03/2024". DateTime.Parse reads that text
    ''' with the current culture, so the culture decides which part is the day. Unparsable text
    ''' gives DateTime.MinValue.
    ''' </summary>
    Private Function TARIH_SAAT_OKU(TXT As String) As DateTime
        Try
            Dim slr(4) As String
            slr(0) = Mid(TXT, 1, 2)
            slr(1) = "/"
            slr(2) = Mid(TXT, 4, 2)
            slr(3) = "/"
            slr(4) = Mid(TXT, 7, 4)
            Dim TRH As String = String.Concat(slr)
            Return DateTime.Parse(TRH)
        Catch ex As Exception
            Return DateTime.MinValue
        End Try
    End Function

    ''' <summary>
    ''' Accepts only text whose characters 12 to 30, trimmed, equal ElleFen.SelectionLoader.dms and whose first
    ''' ten characters hold digits at positions 1-2, 4-5 and 7-10. Text that is too short fails the
    ''' digit tests and gives False.
    ''' </summary>
    Private Function DOGRULAMA_KONTROL(txt As String) As Boolean
        Try
            If Trim(Mid(txt, 12, 19)) = ElleFen.SelectionLoader.dms And IsNumeric(Mid(txt, 1, 2)) And IsNumeric(Mid(txt, 4, 2)) And IsNumeric(Mid(txt, 7, 4)) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function LOG_KONTROL_DOSYASI_SATIR_OKU() As String
        ' If the first query throws, this stays an empty DataSet. Tables(0) then fails in the next
        ' Try, and the value becomes "".
        Dim DS_DOGRULAMA = New DataSet
        Dim DOGRULAMA_BILGISI As String
        Dim varmi As Boolean = False
        Dim COZULMUS_BILGI As String = ""
        Try
            DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("SELECT * FROM DOGRULAMA")
            If DS_DOGRULAMA.Tables(0).Rows.Count = 0 Then
                ' Seeds an empty row so that Rows(0) below exists on first use.
                DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("INSERT INTO DOGRULAMA (KULLANICI_DOGRULAMA) VALUES ('')")
            End If
            DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("SELECT * FROM DOGRULAMA")
        Catch ex As Exception
            DOGRULAMA_BILGISI = ""
        End Try
        Try
            DOGRULAMA_BILGISI = CStr(DS_DOGRULAMA.Tables(0).Rows(0)(0))
        Catch ex As Exception
            DOGRULAMA_BILGISI = ""
        End Try
        If DOGRULAMA_BILGISI <> "" Then
            ' Only a non-empty stored value goes through SifreCoz. varmi is set only when the
            ' result has the layout DOGRULAMA_KONTROL expects.
            COZULMUS_BILGI = SIFRE_CLS.SifreCoz(CStr(DS_DOGRULAMA.Tables(0).Rows(0)("KULLANICI_DOGRULAMA")))
            If DOGRULAMA_KONTROL(COZULMUS_BILGI) Then varmi = True
        End If
        ' The trial branch clears the shared license fields. With a valid stored value, it stores
        ' the Sifrele output of the first ten characters of SERI_NUMARASI and returns that output.
        ' Without one, it falls through and returns "".
        If MSQL_CLS.DENEME_SURUMU_MU(ElleFen.SelectionLoader.dms) = True Then
            KAYITLI_DOGRULAMA = ""
            LISANS_ANAHTARI = ""
            LISANS_KODU = ""
            LISANS_TIPI = 0
            If varmi Then
                Dim EKLENECEK As String = Left(SERI_NUMARASI, 10)
                Dim SIFRELI As String = SIFRE_CLS.Sifrele(EKLENECEK)
                ' Doubling single quotes keeps the value inside the SQL string literal. The UPDATE
                ' has no WHERE clause, so it rewrites every row.
                DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("UPDATE DOGRULAMA SET KULLANICI_DOGRULAMA = '" & Replace(SIFRELI, "'", "''") & "'")
                Return SIFRELI
            End If
        Else
            ' Every path in this branch stores Sifrele(KAYITLI_DOGRULAMA) and returns
            ' KAYITLI_DOGRULAMA itself, whether or not the stored value matched.
            If varmi Then
                If COZULMUS_BILGI = KAYITLI_DOGRULAMA Then
                    COZULMUS_BILGI = SIFRE_CLS.Sifrele(KAYITLI_DOGRULAMA)
                    DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("UPDATE DOGRULAMA SET KULLANICI_DOGRULAMA = '" & Replace(COZULMUS_BILGI, "'", "''") & "'")
                    Return KAYITLI_DOGRULAMA
                End If
                COZULMUS_BILGI = SIFRE_CLS.Sifrele(KAYITLI_DOGRULAMA)
                DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("UPDATE DOGRULAMA SET KULLANICI_DOGRULAMA = '" & Replace(COZULMUS_BILGI, "'", "''") & "'")
                Return KAYITLI_DOGRULAMA
            End If
            COZULMUS_BILGI = SIFRE_CLS.Sifrele(KAYITLI_DOGRULAMA)
            DS_DOGRULAMA = ElleFen.Baglanti.SorguDataSet("UPDATE DOGRULAMA SET KULLANICI_DOGRULAMA = '" & Replace(COZULMUS_BILGI, "'", "''") & "'")
            Return KAYITLI_DOGRULAMA
        End If
        Return ""
    End Function

    Public Function LOG_KONTROL() As Boolean

        ' CLng throws if the saved setting text is not numeric.
        MAX_KISI_SAYISI = CLng(GetSetting("ElleFen", "AYARLAR", "KULLANICI_DOGRULAMA", CStr(MAX_KISI_SAYISI)))

        Dim DOGRULAMA_BILGISI = LOG_KONTROL_DOSYASI_SATIR_OKU()

        ' An invalid value sets the start date to MinValue and returns True.
        If DOGRULAMA_KONTROL(DOGRULAMA_BILGISI) = True Then
            BASLANGIC_TARIHI = TARIH_SAAT_OKU(DOGRULAMA_BILGISI)
            ' When the counter is below 3, a trial version shows the warning and sets
            ' SISTEM_KULLANIMI_SONLANDIR. Otherwise the counter restarts from 0. For example, a
            ' saved 2 on a trial version warns and saves 3, so the next run skips this block. A
            ' saved 1 on a non-trial version saves 1 again.
            If (MAX_KISI_SAYISI < 3) = True Then
                If MSQL_CLS.DENEME_SURUMU_MU(ElleFen.SelectionLoader.dms) = True Then
                    Dim Ques = MsgBox("Sistem Saatiniz Geri Alınmış Mıdır ?", MsgBoxStyle.Exclamation, "Uyarı")
                    SISTEM_KULLANIMI_SONLANDIR = True
                Else
                    MAX_KISI_SAYISI = 0
                End If
            End If
            MAX_KISI_SAYISI += 1
            SaveSetting("ElleFen", "AYARLAR", "KULLANICI_DOGRULAMA", CStr(MAX_KISI_SAYISI))
            Dim SON_TARIH As DateTime = BASLANGIC_TARIHI
            Dim BUGUN As DateTime = DateTime.Now.Date
            ' Counts the days from today to the parsed date. A negative result means the date is
            ' already past: every DOGRULAMA row is deleted and True is returned. For example,
            ' today is the 10th and the date is the 8th, so the result is -2.
            Dim KALAN_GUN As Long = DateDiff(DateInterval.Day, BUGUN, SON_TARIH)
            If KALAN_GUN < 0 Then
                Dim DS_SIL = New DataSet
                DS_SIL = ElleFen.Baglanti.SorguDataSet("DELETE FROM DOGRULAMA")
                Return True
            Else
                Return False
            End If
        Else
            BASLANGIC_TARIHI = DateTime.MinValue
            Return True
        End If
    End Function


End Class

Public Class Class_Mesaj
    Public OKUNMAYAN_MESAJLAR_ID As New List(Of Long)
    Public TUM_MESAJLAR_ID As New List(Of Long)
    Public MESAJ_ID As Long
    Public MESAJ_ACIKLAMA As String
    Public MESAJ_BASLIK As String
    Public MESAJ_TARIH As DateTime
    Public MESAJ_ZEMIN_RENGI As String
    Public MESAJ_OKUNMUS As Boolean = False
    Private MSQL_CLS As New Class_MSQL


    ''' <summary>
    ''' The count comes from whatever OKUNMAYAN_MESAJLAR_ID holds after MESAJ_SORGULA runs. The
    ''' tooltip appears only when that call returns False.
    ''' </summary>
    Public Sub YENI_MESAJ_VARMI()
        OKUNMAYAN_MESAJLAR_ID.Clear()
        If My.Forms.ANA.IsDisposed = True Then
            Exit Sub
        End If
        If Not MSQL_CLS.MESAJ_SORGULA(ElleFen.SelectionLoader.dms) Then
            ' The Y offset works out to -3 minus the button height. For a 30-pixel button, that is
            ' -33, which places the tip above the button.
            My.Forms.ANA.ToolTip1.Show(CStr(OKUNMAYAN_MESAJLAR_ID.Count) & " yeni mesajınız var", My.Forms.ANA.BTN_MESAJ, New Point(My.Forms.ANA.BTN_MESAJ.Width - 132, -38 - My.Forms.ANA.BTN_MESAJ.Height + (25 + 10)))
        End If

        My.Forms.ANA.BTN_MESAJ.Text = CStr(OKUNMAYAN_MESAJLAR_ID.Count)

        ' A zero count leaves the button blank instead of showing "0".
        If (OKUNMAYAN_MESAJLAR_ID.Count > 0) = False Then
            My.Forms.ANA.BTN_MESAJ.Text = ""
        End If

        My.Forms.ANA.Panel1.Visible = True
    End Sub

    Public Sub MESAJ_GORUNTULE(ID As Long)
        If My.Forms.ANA.IsDisposed = True Then
            Exit Sub
        End If
        Try
            ' The fields are cleared before the fetch.
            MESAJ_ID = 0 : MESAJ_ACIKLAMA = "" : MESAJ_BASLIK = ""
            MSQL_CLS.MESAJ_GETIR(ID)
            Dim KKTC As Long
            With FORM_MESAJ
                MESAJ_ID = ID

                ' An empty title keeps whatever the label already shows.
                If MESAJ_BASLIK <> "" Then
                    .LABEL_BASLIK.Text = MESAJ_BASLIK
                End If
                ' The text is tried as RTF first. If RTF parsing fails, it is shown as plain text.
                Try
                    .RichTextBox1.Rtf = MESAJ_ACIKLAMA
                Catch ex As Exception
                    .RichTextBox1.Text = MESAJ_ACIKLAMA
                End Try

                If MESAJ_ZEMIN_RENGI <> "" Then
                    Try
                        ' Expects "R,G,B", for example "255, 240, 200". Fewer than three parts,
                        ' non-numeric parts or values outside 0-255 throw, and the color falls
                        ' back to Empty.
                        Dim RENKLI_TARIH As String() = MESAJ_ZEMIN_RENGI.Split(","c)
                        .RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CInt(Trim(RENKLI_TARIH(0))), CInt(Trim(RENKLI_TARIH(1))), CInt(Trim(RENKLI_TARIH(2))))
                    Catch ex As Exception
                        .RichTextBox1.BackColor = System.Drawing.Color.Empty
                    End Try
                Else
                    .RichTextBox1.BackColor = System.Drawing.Color.Empty
                End If

                KKTC = OKUNMAYAN_MESAJLAR_ID.IndexOf(ID)
            End With
            ' A message is marked read only when the fetch reports it as unread. Any error in this
            ' method is swallowed.
            If MESAJ_OKUNMUS = False Then
                MESAJ_OKUNDU(MESAJ_ID, True)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub MESAJLAR_LISTESI_YUKLE()
        If My.Forms.ANA.IsDisposed = True Then
            Exit Sub
        End If
        FORM_MESAJ.DGV_DUYURU.Rows.Clear()
        ' An empty ID list gives -1, so the loop does not run.
        Dim SAYI As Integer = TUM_MESAJLAR_ID.Count - 1
        For II As Integer = 0 To SAYI
            MSQL_CLS.MESAJ_GETIR(TUM_MESAJLAR_ID(II))
            With FORM_MESAJ
                Dim MESAJ_UZUNLUGU As String = MESAJ_BASLIK
                If MESAJ_UZUNLUGU = "" Then
                    MESAJ_UZUNLUGU = "Belirlenmemiş"
                End If
                Dim SATIR_SAYISI = .DGV_DUYURU.Rows.Add(MESAJ_ID, MESAJ_UZUNLUGU)
                ' Unread messages get a bold title. The row just added is addressed as the last
                ' row of the grid.
                If MESAJ_OKUNMUS = True Then
                    .DGV_DUYURU(1, .DGV_DUYURU.Rows.Count - 1).Style.Font = New Font("Tahoma", 8.25F, FontStyle.Regular)
                Else
                    .DGV_DUYURU(1, .DGV_DUYURU.Rows.Count - 1).Style.Font = New Font("Tahoma", 8.25F, FontStyle.Bold)
                End If
            End With
        Next
    End Sub

    Public Sub MESAJ_OKUNDU(ByVal Mesaj_ID As Long, ByVal OKUNDU As Boolean)
        If My.Forms.ANA.IsDisposed = True Then
            Exit Sub
        End If
        ' Only True triggers a database call. False does nothing.
        If OKUNDU = True Then
            MSQL_CLS.MESAJ_OKUNDU(Mesaj_ID)
        Else

        End If
    End Sub


End Class
End Namespace
