Imports System.Data.SqlClient
Imports SoftLog = ElleFen.SelectionLoader

Namespace TorvoRio
''' <summary>
''' Every query in the class goes through MS_SQL_DATABASE_SOURCE, which puts its result in the
''' shared MSSQL_TABLO field, and callers then read MSSQL_TABLO.Tables(0). When SoftLog.ProgramVer
''' is True, most methods return early, and each of them returns its own fixed value.
''' </summary>
Public Class Class_MSQL

    ''' <summary>
    ''' This is read only once, when MSSQL_CONNECT is built as the class is constructed, so
    ''' assigning a new string later leaves the existing connection unchanged.
    ''' </summary>
    Public MSSQL_CONNECTION As String = "Data Source=<server>;Initial Catalog=<database>;User ID=<user>;Password=<password>"
    Public MSSQL_COMMAND As New SqlCommand
    Public MSSQL_ADAPTER As New SqlDataAdapter
    ''' <summary>
    ''' Holds the result of the latest query. Each run that opens the connection replaces it with a
    ''' new DataSet, so a reference a caller kept from an earlier query still holds that earlier
    ''' query's rows.
    ''' </summary>
    Public MSSQL_TABLO As New DataSet
    Public MSSQL_CONNECT As New SqlConnection(MSSQL_CONNECTION)
    Public VERI_TABANI_KONTROL As VT_KONTROL

    ''' <summary>
    ''' Opens the connection, fills a fresh DataSet from CMD_SOURCE, closes, and returns True, or
    ''' returns False on any exception. With ProgramVer set it returns True without running
    ''' anything, so MSSQL_TABLO keeps whatever an earlier call left in it.
    ''' </summary>
    Function MS_SQL_DATABASE_SOURCE(ByRef CMD_SOURCE As String) As Boolean
        If SoftLog.ProgramVer = True Then Return True
        ' SqlConnection.Open throws on a connection that is already open, so the shared connection
        ' is closed first.
        If MSSQL_CONNECT.State = ConnectionState.Open Then MSSQL_CONNECT.Close()
        Try
            MSSQL_CONNECT.Open()
            MSSQL_COMMAND = New SqlCommand(CMD_SOURCE, MSSQL_CONNECT)
            MSSQL_TABLO = New DataSet
            MSSQL_ADAPTER = New SqlDataAdapter(MSSQL_COMMAND)
            ' Fill adds one table for each result set. Statements that return no rows still run,
            ' but they add no table, so Tables(0) exists only for queries that return rows.
            MSSQL_ADAPTER.Fill(MSSQL_TABLO)
            MSSQL_CONNECT.Close()
            Return True
        Catch ex As Exception
            ' Closing here keeps the connection from staying open when Open succeeded but the
            ' command or Fill failed. Calling Close on a connection that is already closed does
            ' nothing.
            MSSQL_CONNECT.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Result of FIRMA_NUMARASI_VARMI. The value 0 covers both a failed query and more than one
    ''' matching row.
    ''' </summary>
    Enum VT_KONTROL
        BAGLANTI_HATASI = 0
        AYNI_KAYIT_VAR_HATA = 1
        KAYIT_YOK_SORUNSUZ = 2
    End Enum
    ''' <summary>
    ''' Returns True when the company has no row, or when the date stored through FIRMA_ID into
    ''' SoftLog.dataID is today or later. It returns False when that date has passed, when
    ''' ProgramVer is set, and on any exception, including a date that cannot be parsed.
    ''' </summary>
    Function FIRMA_LOG_KONTROL(FirmaNo As String) As Boolean
        Try
            If SoftLog.ProgramVer = True Then Return False

            ' The helper's Boolean result is not checked here. A failed query surfaces only
            ' through what MSSQL_TABLO then holds.
            MS_SQL_DATABASE_SOURCE("SELECT*FROM " & VT.LOG.dbo & "LOGC00) F00 WHERE FIRMA_NO='" & FirmaNo & "'")
            If MSSQL_TABLO.Tables(0).Rows.Count = 0 Then Return True
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("NDEP").ToString) = False Then SoftLog.nodeCount = MSSQL_TABLO.Tables(0).Rows(0)("NDEP").ToString
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("QDEP").ToString) = False Then SoftLog.queryInstance = MSSQL_TABLO.Tables(0).Rows(0)("QDEP").ToString
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("FIRMA_ID").ToString) = False Then SoftLog.dataID = MSSQL_TABLO.Tables(0).Rows(0)("FIRMA_ID").ToString
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("NQ").ToString) = False Then SoftLog.dmz = New Class1().SifreCoz(MSSQL_TABLO.Tables(0).Rows(0)("NQ").ToString)
                ' Date.Parse uses the current culture's date format.
                Dim nd As Date = Date.Parse(SoftLog.dataID)
                Dim bp As Date = Date.Now.Date
                ' The result is the number of days from today to nd. For example, with nd on 10
                ' March and today 12 March the result is -2, so the method returns False; with nd
                ' equal to today the result is 0, so it returns True. The week arguments affect
                ' only week intervals.
                Dim ts As Long = DateDiff(DateInterval.Day, bp, nd, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)

                If (ts < 0) Then Return False
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the company number, the two byte codes, the current time and the text as one command.
    ''' It returns 1 when the command runs, and 0 on failure, on an exception or when ProgramVer is
    ''' set.
    ''' </summary>
    Function BILDIRIM_GONDER(FirmaNo As String, HataOneri As Byte, GeriDonus As Byte, Aciklama As String) As Byte
        Try
            If SoftLog.ProgramVer = True Then Return 0

            Dim dt0 As String
            Dim dr1 As Date
            ' Joins the date text and the long time text and parses them back with CDate, so the
            ' result depends on the current culture. A parse failure falls into the Catch and
            ' gives 0.
            dt0 = CStr(Date.Now.Date) & "" & Date.Now.ToLongTimeString
            dr1 = CDate(dt0)
            Dim CMD As String = "" & FirmaNo & "" & CStr(HataOneri) & "" & CStr(GeriDonus) & "" & Format(dr1, "") & "" & Aciklama & ""
            If Not MS_SQL_DATABASE_SOURCE(CMD) Then Return 0
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' 0 when the vendor's server cannot be reached, 1 when a connection opens.
    ''' </summary>
    Function BaglantiKontrol() As Integer
        ' Only checks whether Open succeeds. The connection is closed first so that the shared
        ' connection being already open cannot make Open throw and report 0.
        Try
            If MSSQL_CONNECT.State = ConnectionState.Open Then MSSQL_CONNECT.Close()
            MSSQL_CONNECT.Open()
            MSSQL_CONNECT.Close()
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' A company counts as a trial until the vendor's server confirms it.
    ''' </summary>
    Function DENEME_SURUMU_MU(F_NO As String) As Boolean
        ' FIRMA_DOGRULAMA_KONTROL returns False whenever ProgramVer is False, so in that case this
        ' always reports a trial.
        Return Not FIRMA_DOGRULAMA_KONTROL(F_NO)
    End Function

    ''' <summary>
    ''' The date of the newest operation in the log ISLEMLER; the given date when there is none.
    ''' </summary>
    Private Function SON_ISLEM_TARIHI(VARSAYILAN As Date) As Date
        ' MAX over an empty table still returns one row holding NULL, which takes the IsDBNull
        ' branch. A Nothing result from SorguDataSet also falls back to VARSAYILAN.
        Dim ds As DataSet = ElleFen.Baglanti.SorguDataSet("SELECT MAX(TARIH) FROM ISLEMLER")
        If ds Is Nothing OrElse IsDBNull(ds.Tables(0).Rows(0)(0)) Then Return VARSAYILAN
        Return CDate(ds.Tables(0).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Returns False regardless of any state.
    ''' </summary>
    Function GUNCELLEME_IZIN_VARMI() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Return codes: 0 when ProgramVer is set or on an exception, 2 when the query fails, 1 when
    ''' there is no row (after clearing the five SoftLog fields) or when the named column is empty,
    ''' and 3 after the five fields are filled from the first row.
    ''' </summary>
    Function SURUM_BILGI_AL() As Byte
        If SoftLog.ProgramVer = True Then Return 0
        Try
            If MS_SQL_DATABASE_SOURCE("") = False Then Return 2
            If MSSQL_TABLO.Tables(0).Rows.Count = 0 Then
                    SoftLog.activeİd = Nothing
                    SoftLog.handlerEnabled = Nothing
                    SoftLog.lockMap = Nothing
                    SoftLog.propStoreSet = Nothing
                    SoftLog.SURUM_BILGI_5 = Nothing
                Return 1
            End If
            If String.IsNullOrEmpty(MSSQL_TABLO.Tables(0).Rows(0)("").ToString) = True Then Return 1
            ' CStr on a DBNull cell throws InvalidCastException, which lands in the Catch and
            ' returns 0, with some fields possibly already assigned.
            SoftLog.activeİd = CStr(MSSQL_TABLO.Tables(0).Rows(0)(0))
            SoftLog.handlerEnabled = CStr(MSSQL_TABLO.Tables(0).Rows(0)(1))
            SoftLog.lockMap = CStr(MSSQL_TABLO.Tables(0).Rows(0)(2))
            SoftLog.propStoreSet = MSSQL_TABLO.Tables(0).Rows(0)("").ToString
                SoftLog.SURUM_BILGI_5 = MSSQL_TABLO.Tables(0).Rows(0)("").ToString
                Return 3
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Maps the row count to the enum: 1 gives AYNI_KAYIT_VAR_HATA, 0 gives KAYIT_YOK_SORUNSUZ, and
    ''' more than 1 is reported as BAGLANTI_HATASI, the same value as a connection failure.
    ''' </summary>
    Function FIRMA_NUMARASI_VARMI(F_NO As String) As VT_KONTROL
        If SoftLog.ProgramVer = True Then Return VT_KONTROL.KAYIT_YOK_SORUNSUZ
        Try
            If Not MS_SQL_DATABASE_SOURCE("" & F_NO & "'") Then Return VT_KONTROL.BAGLANTI_HATASI
            If MSSQL_TABLO.Tables(0).Rows.Count = 1 Then Return VT_KONTROL.AYNI_KAYIT_VAR_HATA
            If MSSQL_TABLO.Tables(0).Rows.Count > 1 Then Return VT_KONTROL.BAGLANTI_HATASI
            Return VT_KONTROL.KAYIT_YOK_SORUNSUZ
        Catch ex As Exception
            Return VT_KONTROL.BAGLANTI_HATASI
        End Try
    End Function

    Function FIRMA_DOGRULAMA_KONTROL(F_NO As String) As Boolean
        ' Only this branch can return True. Under ProgramVer the query helper returns True without
        ' running, so the rows checked are whatever MSSQL_TABLO held from an earlier call.
        If SoftLog.ProgramVer Then
            Try
                Dim FIRMA_TABLOSU As DataSet
                If MS_SQL_DATABASE_SOURCE("SELECT*FROM " & VT.LOG.dbo & "debFirma F00 WHERE F00.Firma_No = '" & F_NO & "'") = False Then Return False
                FIRMA_TABLOSU = New DataSet
                ' After this assignment both names refer to the shared DataSet.
                FIRMA_TABLOSU = MSSQL_TABLO
                If FIRMA_TABLOSU.Tables(0).Rows.Count = 0 Then Return False
                If Len(FIRMA_TABLOSU.Tables(0).Rows(0)("")) = 0 Then Return False
                Return True
            Catch ex As Exception
            End Try
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns the DataSet object of this query itself. Because later queries assign a new DataSet
    ''' to the field, the returned rows are not overwritten by them.
    ''' </summary>
    Function DS_FIRMA_SORGUSU(FIRMA_NO As String) As DataSet
        If SoftLog.ProgramVer = True Then Return Nothing
        Try
            If MS_SQL_DATABASE_SOURCE("" & FIRMA_NO & "") = False Then Return Nothing
            Return MSSQL_TABLO
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Return codes: 0 when ProgramVer is set, on a failed query or on an exception; 1 when there
    ''' is no row; 3 when the first column is empty, after sending a first registration; and 4 when
    ''' the first column holds a value.
    ''' </summary>
    Function FIRMA_BILGILERI_AL(FIRMA_NO As String) As Byte
        If SoftLog.ProgramVer = True Then Return 0
        Try
            If MS_SQL_DATABASE_SOURCE("" & FIRMA_NO & "") = False Then Return 0
            If MSSQL_TABLO.Tables(0).Rows.Count = 0 Then Return 1
            If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)(0).ToString) Then Return 2
            SoftLog.FIRMA_KAYIT_DURUMU = MSSQL_TABLO.Tables(0).Rows(0)(0).ToString
            ' In VB a String compared with Nothing equals the empty string, so a DBNull cell,
            ' which ToString turns into empty text, also takes this branch. The result of
            ' FIRMA_ILK_KAYIT_GONDER is ignored.
            If SoftLog.FIRMA_KAYIT_DURUMU = Nothing Then
                FIRMA_ILK_KAYIT_GONDER(SoftLog.dmv, SoftLog.dmw, SoftLog.dmx, SoftLog.dmy, SoftLog.keywordsDisposed, SoftLog.windowList, SoftLog.nextLine, SoftLog.parentQuery, SoftLog.colorMap)
                Return 3
            End If
            Return 4
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Sends SoftLog.dmv, the current time, the date of the newest logged operation (Date.MinValue
    ''' when there is none), the machine name and the constant 1. SON_ISLEM_TARIHI and the CDate
    ''' call run outside the Try, so their exceptions reach the caller.
    ''' </summary>
    Function AKTIF_GONDER() As Byte
        If SoftLog.ProgramVer = True Then Return 0
        Dim SON_TARIH As Date = Date.MinValue
        SON_TARIH = SON_ISLEM_TARIHI(SON_TARIH)
        Dim dt0 As String
        Dim dr1 As Date
        dt0 = CStr(Date.Now.Date) & "" & Date.Now.ToLongTimeString
        dr1 = CDate(dt0)
        Try
            If SoftLog.ProgramVer = True Then Return 0
            If MS_SQL_DATABASE_SOURCE("" & SoftLog.dmv & "" & Format(dr1, "") & "" & Format(SON_TARIH, "") & "" & Environment.MachineName & "" & 1 & "") = False Then Return 0
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Builds the command only from the fields given. Because `&lt;&gt; Nothing` is False for both
    ''' Nothing and empty text, such arguments leave their field out. The company number is always
    ''' appended last. The result comes back as a boxed 0 or 1.
    ''' </summary>
    Function FIRMA_BILGI_DEGISTIR(FIRMA_NO As String, UNVANI As String, YETKILI As String, TELEFON As String, ADRES As String, SEHIR As String, MAIL As String, VER_DA As String, VER_NO As String) As Object
        If SoftLog.ProgramVer = True Then Return 0
        Try
            Dim SORGU As String = ""
            If UNVANI <> Nothing Then SORGU = SORGU & "" & UNVANI & ""
            If YETKILI <> Nothing Then SORGU = SORGU & "" & YETKILI & ""
            If TELEFON <> Nothing Then SORGU = SORGU & "" & TELEFON & ""
            If ADRES <> Nothing Then SORGU = SORGU & "" & ADRES & ""
            If SEHIR <> Nothing Then SORGU = SORGU & "" & SEHIR & ""
            If MAIL <> Nothing Then SORGU = SORGU & "" & MAIL & ""
            If VER_DA <> Nothing Then SORGU = SORGU & "" & VER_DA & ""
            If VER_NO <> Nothing Then SORGU = SORGU & "" & VER_NO & "'"
            SORGU = SORGU & "" & FIRMA_NO & "'"
            Dim SORGU_KOMUTU As String = Nothing
            ' Trim removes leading and trailing spaces before the command runs.
            SORGU_KOMUTU = Replace(Trim(SORGU), "", "")
            If MS_SQL_DATABASE_SOURCE(SORGU_KOMUTU) = False Then Return 0
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Sends the first registration for a company: its details, two literal zeros,
    ''' SoftLog.PROGRAM_SURUMU and the current time. It is called by FIRMA_BILGILERI_AL when the
    ''' company's first column is empty.
    ''' </summary>
    Function FIRMA_ILK_KAYIT_GONDER(FIRMANO As String, UNVAN As String, YETKILI As String, TELEFON As String, ADRES As String, SEHIR As String, MAIL As String, F_VERGI_DA As String, F_VERGI_NO As String) As Byte
        If SoftLog.ProgramVer = True Then Return 0
        Try
            Dim dt0 As String
            Dim dr1 As Date
            dt0 = CStr(Date.Now.Date) & "" & Date.Now.ToLongTimeString
            dr1 = CDate(dt0)
            Dim CMD As String = "" & FIRMANO & "" & UNVAN & "" & YETKILI & "" & TELEFON & "" & ADRES & "" & SEHIR & "" & 0 & "" & 0 & "" & SoftLog.PROGRAM_SURUMU & "" & Format(dr1, "") & "" & MAIL & "" & F_VERGI_DA & "" & F_VERGI_NO & ""
            If MS_SQL_DATABASE_SOURCE(CMD) = False Then Return 0
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Has no ProgramVer check and no Try. It returns "0" when the query fails. An empty result
    ''' makes Rows(0) throw to the caller.
    ''' </summary>
    Function FIRMA_MAIL_DOGRULAMA_RANDOM_AL() As String
        If MS_SQL_DATABASE_SOURCE("") = False Then
            Return CStr(0)
        Else
            Return MSSQL_TABLO.Tables(0).Rows(0)(0).ToString
        End If
    End Function

    ''' <summary>
    ''' Ignores the helper's result and returns True whenever MSSQL_TABLO has any row. It has no
    ''' Try, so exceptions reach the caller.
    ''' </summary>
    Function FIRMA_MAIL_DOGRULAMA_ONCEDEN_KULLANILMIS(MAIL As String) As Boolean
        MS_SQL_DATABASE_SOURCE("" & MAIL & "")
        If MSSQL_TABLO.Tables(0).Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Compares the stored mail_dogrulama_kodu with the entered code using exact string equality.
    ''' It still returns False if the code matched but the UPDATE fails.
    ''' </summary>
    Function FIRMA_DOGRULAMA_KODU_ONAYLA_KAYDET(F_NO As String, GIRILEN_KOD As String) As Boolean
        If Not MS_SQL_DATABASE_SOURCE("SELECT*FROM " & VT.LOG.dbo & "debFirma F00 WHERE F00.Firma_No = '" & F_NO & "'") Then Return False
        If MSSQL_TABLO.Tables(0).Rows.Count = 0 Then Return False
        If MSSQL_TABLO.Tables(0).Rows(0)("mail_dogrulama_kodu").ToString = GIRILEN_KOD Then
            ' Resets the stored code to '0' unless tarayici_dogrulamasi is 1, and stamps the
            ' verification date with the server's GETDATE().
            If Not MS_SQL_DATABASE_SOURCE("UPDATE " & VT.LOG.dbo & "debFirma SET mail_dogrulama_kodu = CASE WHEN tarayici_dogrulamasi = 1 THEN mail_dogrulama_kodu ELSE '0' END, mail_dogrulama_tarihi = Getdate() WHERE Firma_No = '" & F_NO & "'") Then Return False
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns False only when the write fails. It returns True when ProgramVer is set, when the
    ''' lookup fails and on an exception.
    ''' </summary>
    Function FIRMA_MAIL_DOGRULAMA_KODU_OLUSTUR_GONDER(FIRMANO As String, FIRMA_MAILADRES As String, DOGRULAMA_KODU As String) As Boolean
        If SoftLog.ProgramVer = True Then Return True
        Try
            Dim dt0 As String
            Dim dr1 As Date
            dt0 = CStr(Date.Now.Date) & "" & Date.Now.ToLongTimeString
            dr1 = CDate(dt0)
            If Not MS_SQL_DATABASE_SOURCE("SELECT*FROM " & VT.LOG.dbo & "debFirma F00 WHERE F00.Firma_No = '" & FIRMANO & "'") Then Return True
            ' A company that already has a row takes the branch filtered on FIRMANO; otherwise a
            ' new record is sent.
            If MSSQL_TABLO.Tables(0).Rows.Count > 0 Then
                If Not MS_SQL_DATABASE_SOURCE("" & FIRMANO & "" & FIRMA_MAILADRES & "" & DOGRULAMA_KODU & "" & Format(dr1, "") & "" & FIRMANO & "'") Then Return False
            Else
                If Not MS_SQL_DATABASE_SOURCE("" & FIRMANO & "" & FIRMA_MAILADRES & "" & DOGRULAMA_KODU & "" & Format(dr1, "") & "") Then Return False
            End If
            Return True
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Runs a separate query through ElleFen.Baglanti for each announcement id. An id whose query
    ''' returns no rows is added to OKUNMAYAN_DUYURULAR_ID and makes the result False. The method
    ''' returns True when nothing is unread, when ProgramVer is set or when the first query fails.
    ''' </summary>
    Function DUYURU_SORGULA(F_NO As String) As Boolean
        If SoftLog.ProgramVer = True Then Return True
        If Not MS_SQL_DATABASE_SOURCE("") Then Return True
        Dim DuyuruBilgiAlma As DataSet = New DataSet
        DuyuruBilgiAlma = MSSQL_TABLO
        Dim DuyuruSonucu As Boolean = True
        Dim FirmaAlgoritmaDuyuruListesi As DataSet = New DataSet
        For i As Integer = 0 To DuyuruBilgiAlma.Tables(0).Rows.Count - 1
            FirmaAlgoritmaDuyuruListesi = ElleFen.Baglanti.SorguDataSet(CStr("" & DuyuruBilgiAlma.Tables(0).Rows(i)(0)))
            If FirmaAlgoritmaDuyuruListesi.Tables(0).Rows.Count = 0 Then
                SoftLog.dox.OKUNMAYAN_DUYURULAR_ID.Add(CLng(DuyuruBilgiAlma.Tables(0).Rows(i)(0)))
                DuyuruSonucu = False
            End If
        Next
        ' OKUNMAYAN_DUYURULAR_ID is appended to but not cleared here, so ids from earlier calls
        ' stay in it, and TUM_DUYURULAR_ID ends up as a copy of that whole list.
        SoftLog.dox.TUM_DUYURULAR_ID.Clear()
        For j As Integer = 0 To SoftLog.dox.OKUNMAYAN_DUYURULAR_ID.Count - 1
            SoftLog.dox.TUM_DUYURULAR_ID.Add(SoftLog.dox.OKUNMAYAN_DUYURULAR_ID(j))
        Next
        Return DuyuruSonucu
    End Function

    ''' <summary>
    ''' Fills SoftLog.dox from the first row. A null title leaves the previous title in place, while
    ''' a null colour sets the colour to Nothing.
    ''' </summary>
    Sub DUYURU_GETIR(DUYURU_ID As Long)
        If SoftLog.ProgramVer = True Then Exit Sub
        If Not MS_SQL_DATABASE_SOURCE("" & CStr(DUYURU_ID)) Then Exit Sub
        Try
            With SoftLog.dox
                .DUYURU_ID = CLng(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_ID"))
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_BASLIK")) = False Then .DUYURU_BASLIK = CStr(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_BASLIK"))
                ' CStr on a DBNull description throws. The Catch then skips the remaining steps,
                ' so the fields are left partly updated.
                .DUYURU_ACIKLAMA = CStr(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_ACIKLAMA"))
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("BILDIRIM_ZEMIN_RENGI")) = False Then .BILDIRIM_ZEMIN_RENGI = CStr(MSSQL_TABLO.Tables(0).Rows(0)("BILDIRIM_ZEMIN_RENGI")) Else .BILDIRIM_ZEMIN_RENGI = Nothing
            End With
            If Not MS_SQL_DATABASE_SOURCE("" & CStr(DUYURU_ID)) Then Exit Sub
            ' The second query marks the announcement as read when it returns any row.
            If MSSQL_TABLO.Tables(0).Rows.Count > 0 Then SoftLog.dox.DUYURU_OKUNMUS = True Else SoftLog.dox.DUYURU_OKUNMUS = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds every returned id to TUM_MESAJLAR_ID, which is cleared first, and adds the ids whose
    ''' OKUNMA_ZAMANI text converts to False to OKUNMAYAN_MESAJLAR_ID, which is not cleared. Text
    ''' that CBool cannot convert throws to the caller, since there is no Try.
    ''' </summary>
    Function MESAJ_SORGULA(F_NO As String) As Boolean
        If SoftLog.ProgramVer = True Then Return True
        If Not MS_SQL_DATABASE_SOURCE("SELECT*FROM " & VT.LOG.dbo & "debFirma WHERE Firma_No = '" & F_NO & "'") Then Return True
        Dim DuyuruBilgiAlma As DataSet = New DataSet
        Dim FirmaAlgoritmaMesajListesi As DataSet = New DataSet
        Dim MesajSonucu As Boolean = True
        DuyuruBilgiAlma = MSSQL_TABLO
        SoftLog.doy.TUM_MESAJLAR_ID.Clear()
        For i As Integer = 0 To DuyuruBilgiAlma.Tables(0).Rows.Count - 1
            If DuyuruBilgiAlma.Tables(0).Rows.Count > 0 Then
                SoftLog.doy.TUM_MESAJLAR_ID.Add(CLng(DuyuruBilgiAlma.Tables(0).Rows(i)(0)))
                If CBool(DuyuruBilgiAlma.Tables(0).Rows(i)("OKUNMA_ZAMANI").ToString) = False Then
                    SoftLog.doy.OKUNMAYAN_MESAJLAR_ID.Add(CLng(DuyuruBilgiAlma.Tables(0).Rows(i)(0)))
                    If MesajSonucu = True Then MesajSonucu = False
                End If
            End If
        Next
        Return MesajSonucu
    End Function

    ''' <summary>
    ''' Reads the same column names as DUYURU_GETIR, but into SoftLog.doy. CBool on a DBNull
    ''' OKUNMA_ZAMANI throws into the Catch after the earlier fields are already set.
    ''' </summary>
    Sub MESAJ_GETIR(MESAJ_ID As Long)
        If SoftLog.ProgramVer = True Then Exit Sub
        If Not MS_SQL_DATABASE_SOURCE("" & CStr(MESAJ_ID)) Then Exit Sub
        Try
            With SoftLog.doy
                .MESAJ_ID = CLng(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_ID"))
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_BASLIK")) = False Then .MESAJ_BASLIK = CStr(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_BASLIK"))
                .MESAJ_ACIKLAMA = CStr(MSSQL_TABLO.Tables(0).Rows(0)("DUYURU_ACIKLAMA"))
                If IsDBNull(MSSQL_TABLO.Tables(0).Rows(0)("BILDIRIM_ZEMIN_RENGI")) = False Then .MESAJ_ZEMIN_RENGI = CStr(MSSQL_TABLO.Tables(0).Rows(0)("BILDIRIM_ZEMIN_RENGI")) Else .MESAJ_ZEMIN_RENGI = Nothing
                .MESAJ_OKUNMUS = CBool(MSSQL_TABLO.Tables(0).Rows(0)("OKUNMA_ZAMANI"))
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The command's outcome is not reported to the caller either way.
    ''' </summary>
    Sub MESAJ_OKUNDU(MESAJ_ID As Long)
        If SoftLog.ProgramVer = True Then Exit Sub
        If Not MS_SQL_DATABASE_SOURCE("" & CStr(MESAJ_ID)) Then Exit Sub
    End Sub

    ''' <summary>
    ''' Like MESAJ_OKUNDU, it runs the command and gives the caller no result.
    ''' </summary>
    Sub DUYURU_OKUNDU(BILDIRIM_ID As Long, F_NO As String)
        If SoftLog.ProgramVer = True Then Exit Sub
        If Not MS_SQL_DATABASE_SOURCE("" & F_NO & "" & CStr(BILDIRIM_ID) & "") Then Exit Sub
    End Sub
    Sub DUYURU_OKUNDU_IPTAL(BILDIRIM_ID As Long, F_NO As String)
        If SoftLog.ProgramVer = True Then Exit Sub
        If Not MS_SQL_DATABASE_SOURCE("" & CStr(BILDIRIM_ID) & "" & F_NO & "'") Then Exit Sub
    End Sub

End Class

''' <summary>
''' The schema prefix of the vendor's log database on its SQL Server.
''' </summary>
Public NotInheritable Class VT
    Public NotInheritable Class LOG
        ''' <summary>
        ''' Prefixed directly to table names, for example "LOG.dbo." followed by "debFirma" gives
        ''' "LOG.dbo.debFirma". The trailing dot means callers add no separator.
        ''' </summary>
        Public Const dbo As String = "LOG.dbo."
    End Class
End Class
End Namespace
