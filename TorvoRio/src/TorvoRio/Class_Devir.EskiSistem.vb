' Prepares a new year's folder and database file, then runs the year-end statements through
' ElleFen.Baglanti.SorguDataSet, each keyed by DEVIRYIL or YENI_YIL, and reports progress on the
' YILSONU_DEVIR form. Control runs straight down: create the folder, make two file copies with
' one-second pauses, write an operation record, look up the user, run fixed groups of statements,
' then show the final status. DEVIR_ISLEMI_YAPILIYOR is a flag visible beyond this method that
' marks the statement phase as running. DAIRESEL_SIRA_HESAPLA is a separate wrap-around index
' helper.
Namespace TorvoRio
    Partial Public Class Class_Devir

        ''' <summary>
        ''' Adds KAYDIRMA to BASLANGIC and wraps once past TOPLAM_ADET. For example, 5, 7 and 4 give
        ''' 9, which is at least 7, so the result is 9 − 7 = 2. Only one subtraction is made, so
        ''' with a total of 7 a sum of 14 or more stays out of range, and a negative sum is returned
        ''' unchanged.
        ''' </summary>
        Private Function DAIRESEL_SIRA_HESAPLA(ByVal BASLANGIC As Integer, ByVal TOPLAM_ADET As Integer, ByVal KAYDIRMA As Integer) As Integer

            Dim sonuc As Integer = 0

            sonuc = BASLANGIC + KAYDIRMA
            If sonuc >= TOPLAM_ADET Then
                ' TOPLAM_ADET / 1 is floating division that CInt turns back into the same integer,
                ' so FARK is just the sum minus the total.
                Dim FARK As Integer = sonuc - CInt(TOPLAM_ADET / 1)
                sonuc = FARK
            End If

            Return sonuc
        End Function

        Public Sub DEVIR_ISLEMINE_BASLA___ESKI_SISTEM(ByVal DEVIRYIL As String, ByVal YENI_YIL As String)

            ' My.Forms gives the project's default instance, so status written here shows on that
            ' shared form.
            Dim X_YILSONU_DEVIR As YILSONU_DEVIR = My.Forms.YILSONU_DEVIR

            X_YILSONU_DEVIR.TXT_DURUM.Clear()
            X_YILSONU_DEVIR.TXT_DURUM.AppendText("")

            '--YENİ YIL KLASÖRÜ
            '----------------------------------------------------------------------
            Do
                ' Retries until Directory.Exists confirms the folder. An exception from
                ' CreateDirectory ends the method before the flag is set.
                IO.Directory.CreateDirectory(Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "")
            Loop Until IO.Directory.Exists(Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "")

            '--YENİ YIL VERİTABANI
            '----------------------------------------------------------------------
            Do
                ' Overwrites any existing target. The loop repeats the copy until the checked file
                ' exists, and a copy that throws is not retried.
                IO.File.Copy(Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "" & YENI_YIL & "", Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "", True)
            Loop Until IO.File.Exists(Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "" & YENI_YIL & "")

            ' Blocks the calling thread for one second between the two copies.
            Threading.Thread.Sleep(1000)

            Do
                IO.File.Copy(Application.StartupPath & "", Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "", True)
            Loop Until IO.File.Exists(Application.StartupPath & "" & ElleFen.SelectionLoader.dmw & "")

            Threading.Thread.Sleep(1000)

            Dim SORGU_1 As New DataSet
            Dim SORGU_2 As New DataSet
            Dim SORGU_3 As New DataSet
            Dim SORGU_4 As New DataSet
            Dim SORGU_5 As New DataSet
            Dim SORGU_6 As New DataSet
            Dim SORGU_7 As New DataSet

            Dim SAYI_1 As Integer = 0
            Dim SAYI_2 As Integer = 0
            Dim SAYI_3 As Integer = 0
            Dim SAYI_4 As Integer = 0
            Dim SAYI_5 As Integer = 0
            Dim SAYI_6 As Integer = 0
            Dim SAYI_7 As Integer = 0
            Dim SAYI_8 As Integer = 0

            Dim SORGU_8 As New DataSet

            ' Cleared at the end of the method, also when any step below throws.
            DEVIR_ISLEMI_YAPILIYOR = True
            Try

            Dim ISLEM_ACIKLAMA As String = ""
            Dim ISLEM_DETAY As String = ""
            Dim ISLEM_BILGI As Integer = 0
            Dim ISLEM_TIPI As Integer = 0

            Dim SONUC_METNI As String
            Dim SORGU_KULLANICI As DataSet
            Dim SONUC_SAYISI As Integer
            Dim SORGU_9 As DataSet

            ' Ticks give the start time in 100-nanosecond units. The value goes to
            ' ISLEM_KAYDI_EKLE, with the date as text, before any year statement runs.
            Dim ISLEM_ZAMANI As Long = Now.Ticks

            ISLEM_KAYDI_EKLE(ISLEM_ACIKLAMA, ISLEM_DETAY, ISLEM_BILGI, ISLEM_TIPI, ISLEM_ZAMANI, CStr(Now.Date), "")

            SONUC_METNI = ""
            SORGU_KULLANICI = New DataSet
            SORGU_KULLANICI = ElleFen.Baglanti.SorguDataSet("" & ElleFen.KullaniciID & "")
            ' Takes the first cell of the first row. A result with no rows throws here, and the
            ' Finally block still clears the flag.
            SONUC_METNI = CStr(SORGU_KULLANICI.Tables(0).Rows(0).Item(0))
            SONUC_SAYISI = 0

            ' Statements run strictly in this order. Where a variable is reassigned within a
            ' group, it keeps only the last returned DataSet.
            SORGU_1 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_1 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_1 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_2 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_2 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_2 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_4 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_4 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_4 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_3 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_3 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_3 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_5 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_5 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_5 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_7 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_6 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_6 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_6 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_6 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            SORGU_8 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")

            SORGU_9 = New DataSet
            SORGU_9 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_9 = ElleFen.Baglanti.SorguDataSet("" & DEVIRYIL & "")
            SORGU_9 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")
            SORGU_9 = ElleFen.Baglanti.SorguDataSet("" & YENI_YIL & "")

            X_YILSONU_DEVIR.TXT_DURUM.Clear()
            X_YILSONU_DEVIR.TXT_DURUM.AppendText("")
            ' Filling the bar to Maximum shows completion.
            X_YILSONU_DEVIR.PRG_DURUM.Value = X_YILSONU_DEVIR.PRG_DURUM.Maximum

            ' Clears only this local reference, so the default form instance is not disposed by
            ' this.
            X_YILSONU_DEVIR = Nothing

            Finally
                DEVIR_ISLEMI_YAPILIYOR = False
            End Try

        End Sub

    End Class
End Namespace
