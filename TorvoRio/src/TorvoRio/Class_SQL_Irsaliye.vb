Imports FirebirdSql.Data.FirebirdClient


Namespace TorvoRio
''' <summary>
''' Builds and runs the Firebird SQL for delivery notes (irsaliye), their stock lines
''' (irsaliye_hareket), their operation rows (irsaliye_islem_hareket) and their extra-info rows
''' (irsaliye_ekbilgi). Every statement is assembled as one literal string and passed to
''' SQL_DATABASE_SOURCE_X. One instance shares a single connection and a single result DataSet
''' across all of its members, so calls on one instance must not overlap.
''' </summary>
Public Class Class_SQL_Irsaliye

    ''' <summary>
    ''' Built once, when the instance is constructed, from the connection string in
    ''' ElleFen.SelectionLoader.userDataToken. It is opened and closed around every statement rather
    ''' than held open.
    ''' </summary>
    Public SQL_CONNECTX As New FbConnection(ElleFen.SelectionLoader.userDataToken)
    ''' <summary>
    ''' Replaced on every SQL_DATABASE_SOURCE_X call; no caller reads it afterwards.
    ''' </summary>
    Dim SQL_COMMANDX As FbCommand
    Dim SQL_DATAADAPTER As New FbDataAdapter
    ''' <summary>
    ''' Holds the result of the most recent statement only. A reader must take Tables(0) straight
    ''' after its own call, because the next call swaps in a new DataSet.
    ''' </summary>
    Dim SQL_DATASET As New DataSet

    ''' <summary>
    ''' Runs any SQL text, SELECT or not, through FbDataAdapter.Fill, so one routine serves both
    ''' queries and writes. A SELECT leaves its rows in SQL_DATASET.Tables(0); an INSERT, UPDATE or
    ''' DELETE is executed by the same Fill call and leaves no table worth reading. Errors from the
    ''' database are not caught and reach the caller.
    ''' </summary>
    Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)


        ' Closing first makes the following Open valid even if an earlier caller left the
        ' connection open. Open is outside the Try, so a failed Open propagates before any command
        ' is built.
        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        SQL_CONNECTX.Open()
        Try
            SQL_COMMANDX = New FbCommand(CMD_SOURCE, SQL_CONNECTX)
            ' A fresh DataSet is created each time, so tables from a previous query never mix with
            ' this result.
            SQL_DATASET = New DataSet
            SQL_DATAADAPTER = New FbDataAdapter(SQL_COMMANDX)
            Dim i As Integer = SQL_DATAADAPTER.Fill(SQL_DATASET)
        Finally
            ' Runs on success and on failure, so the connection is never left open after a
            ' statement, including one that threw.
            SQL_CONNECTX.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Three separate Class1 instances serve as holders of the text and number formatting helpers
    ''' used below. CLASS_X is used most; Degerler and CLASS_SQL_ALTBUTTON_VERITABANI_X are each
    ''' used in a few places.
    ''' </summary>
    Dim CLASS_X As New Class1
    Dim Degerler As New Class1
    Dim CLASS_SQL_ALTBUTTON_VERITABANI_X As New Class1
    ''' <summary>
    ''' Field initializers run in declaration order at construction, after Degerler exists.
    ''' BELGE_NO1 to BELGE_NO4 therefore take BelgeNoYaz's value once, when the object is created,
    ''' not at the moment they are read.
    ''' </summary>
    Dim BELGE_NO1 As String = Degerler.BelgeNoYaz
    Dim BELGE_NO2 As String = Degerler.BelgeNoYaz
    ''' <summary>
    ''' Reads TABLE_ID from the gen_settings row whose TABLE_NAME is 'IRSALIYE'. It returns 0 when
    ''' that row does not exist, and otherwise the first row's value converted through its text form
    ''' to Long.
    ''' </summary>
    Public ReadOnly Property IRSALIYE_ID_AL As Long
        Get
            Dim SQL_IRSALIYE As String = "SELECT s.TABLE_ID FROM gen_settings s WHERE (s.TABLE_NAME='IRSALIYE')"
            SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
            ' Rows.Count of 0 means the settings row is missing, which the property reports as 0
            ' rather than throwing.
            If SQL_DATASET.Tables(0).Rows.Count = 0 Then
                Return 0
            Else
                Return CLng(SQL_DATASET.Tables(0).Rows(0).Item(0).ToString)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Reads the last stored DOCUMENT_NO from the 'IRSALIYE' settings row and hands it with a step
    ''' of 1 to CLASS_X.SONRAKI_BELGE_NO. The property does not write anything back, so two reads
    ''' with no change to gen_settings in between pass the same input.
    ''' </summary>
    Public ReadOnly Property MAL_ALIS_IRSALIYE_NO_URET As String
        Get
            Dim SQL_IRSALIYE As String = "SELECT s.DOCUMENT_NO FROM gen_settings s WHERE (s.TABLE_NAME='IRSALIYE')"
            SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
            ' With no settings row, 0 is passed as the starting number instead of a stored
            ' document number.
            If SQL_DATASET.Tables(0).Rows.Count = 0 Then
                Return CLASS_X.SONRAKI_BELGE_NO(0, 1)
            Else
                ' CStr on the column value: a non-null DOCUMENT_NO is needed here, since the row
                ' exists but its value is used as is.
                Return CLASS_X.SONRAKI_BELGE_NO(CStr(SQL_DATASET.Tables(0).Rows(0).Item(0)), 1)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Runs exactly the same query and call as MAL_ALIS_IRSALIYE_NO_URET; both read the single
    ''' 'IRSALIYE' settings row, so retail-sale and purchase numbers come from the same counter.
    ''' </summary>
    Public ReadOnly Property PERAKENDE_SATIS_IRSALIYE_NO_URET As String
        Get
            Dim SQL_IRSALIYE As String = "SELECT s.DOCUMENT_NO FROM gen_settings s WHERE (s.TABLE_NAME='IRSALIYE')"
            SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
            If SQL_DATASET.Tables(0).Rows.Count = 0 Then
                Return CLASS_X.SONRAKI_BELGE_NO(0, 1)
            Else
                Return CLASS_X.SONRAKI_BELGE_NO(CStr(SQL_DATASET.Tables(0).Rows(0).Item(0)), 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same query and generation as the other number properties; the return-of-purchase number
    ''' shares the one 'IRSALIYE' DOCUMENT_NO source.
    ''' </summary>
    Public ReadOnly Property MAL_ALISIADE_IRSALIYE_NO_URET As String
        Get
            Dim SQL_IRSALIYE As String = "SELECT s.DOCUMENT_NO FROM gen_settings s WHERE (s.TABLE_NAME='IRSALIYE')"
            SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
            If SQL_DATASET.Tables(0).Rows.Count = 0 Then
                Return CLASS_X.SONRAKI_BELGE_NO(0, 1)
            Else
                Return CLASS_X.SONRAKI_BELGE_NO(CStr(SQL_DATASET.Tables(0).Rows(0).Item(0)), 1)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Identical to the three properties above, reading the same DOCUMENT_NO row for retail-sale
    ''' returns.
    ''' </summary>
    Public ReadOnly Property PERAKENDE_SATISIADE_IRSALIYE_NO_URET As String
        Get
            Dim SQL_IRSALIYE As String = "SELECT s.DOCUMENT_NO FROM gen_settings s WHERE (s.TABLE_NAME='IRSALIYE')"
            SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
            If SQL_DATASET.Tables(0).Rows.Count = 0 Then
                Return CLASS_X.SONRAKI_BELGE_NO(0, 1)
            Else
                Return CLASS_X.SONRAKI_BELGE_NO(CStr(SQL_DATASET.Tables(0).Rows(0).Item(0)), 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Updates one irsaliye row by IRSALIYE_ID and then writes a logtable entry. Only the arguments
    ''' that are given are put in the SET list; DML and DMS are always set. Because the log insert
    ''' runs after the UPDATE, a failed UPDATE throws before any log row is written.
    ''' </summary>
    Public Sub IRSALIYE_KAYIT_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal IRSALIYE_NO As String = Nothing,
                                       Optional ByVal IRSALIYE_TURU As String = Nothing, Optional ByVal IRSALIYE_DURUMU As String = Nothing, Optional ByVal ACIKLAMA As String = Nothing, Optional ByVal IRSALIYE_TARIH As String = Nothing, Optional ByVal ARA_TUTAR As String = Nothing,
                                       Optional ByVal KDV_TIP As String = Nothing, Optional ByVal KDV_TUTAR As String = Nothing, Optional ByVal ISKONTO_TUTAR As String = Nothing,
                                       Optional ByVal INDIRIM_TURU As String = Nothing, Optional ByVal INDIRIM_TUTAR As String = Nothing, Optional ByVal TOPLAM_TUTAR As String = Nothing,
                                       Optional ByVal GENEL_TOPLAM_TUTAR As String = Nothing, Optional ByVal CARI_ID As Long = Nothing, Optional ByVal CARI_UNVAN As String = Nothing, Optional IRSALIYE_ISLEM_NO As String = Nothing,
                                       Optional FATURA_ID As Long = Nothing, Optional FATURA_NO As String = Nothing, Optional FATURA_TARIH As String = Nothing)
        ' Worked example: SORGU_ID 5 with only IRSALIYE_NO "A1" builds UPDATE irsaliye SET
        ' DOCUMENT_NO='A1', DML=<KAYIT_DML>, DMS=<user id> WHERE IRSALIYE_ID=5. Each optional
        ' clause ends in ", " and the fixed DMS clause ends without one, so the list is well
        ' formed for any mix of arguments.
        Dim SQL_IRSALIYE As String = "UPDATE irsaliye SET "
        ' In VB a String that is Nothing or "" compares equal to Nothing, so passing an empty
        ' string leaves the column unchanged just like omitting it. A text column cannot be set to
        ' empty through this method.
        If IRSALIYE_NO <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "DOCUMENT_NO='" + IRSALIYE_NO + "', "
        If IRSALIYE_TURU <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "IRSALIYE_TURU='" + IRSALIYE_TURU + "', "
        If IRSALIYE_DURUMU <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "IRSALIYE_DURUMU='" + IRSALIYE_DURUMU + "', "
        ' ACIKLAMA and CARI_UNVAN pass through CLASS_X.SQL_METIN before being quoted, while the
        ' other text values are inserted between quotes unchanged.
        If ACIKLAMA <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "ACIKLAMA='" + CLASS_X.SQL_METIN(ACIKLAMA) + "', "
        If IRSALIYE_TARIH <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "DOC_DATE='" + IRSALIYE_TARIH + "', "
        ' Amounts are written without quotes after CLASS_X.nokta_WITH_ALL, so its result must
        ' already be a numeric literal Firebird accepts.
        If ARA_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "TOTAL_VAT_EXCLUDED=" + CLASS_X.nokta_WITH_ALL(ARA_TUTAR) + ", "
        If KDV_TIP <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "KDV_TIP='" + KDV_TIP + "', "
        If KDV_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "TOTAL_VAT=" + CLASS_X.nokta_WITH_ALL(KDV_TUTAR) + ", "
        If ISKONTO_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "TOTAL_DISCOUNTS=" + CLASS_X.nokta_WITH_ALL(ISKONTO_TUTAR) + ", "
        If INDIRIM_TURU <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "INDIRIM_TURU='" + INDIRIM_TURU + "', "
        If INDIRIM_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "TOTAL_DISCOUNTSB=" + CLASS_X.nokta_WITH_ALL(INDIRIM_TUTAR) + ", "
        If TOPLAM_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "TOTAL=" + CLASS_X.nokta_WITH_ALL(TOPLAM_TUTAR) + ", "
        If GENEL_TOPLAM_TUTAR <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "GENERAL_TOTAL=" + CLASS_X.nokta_WITH_ALL(GENEL_TOPLAM_TUTAR) + ", "
        ' The default of a Long optional set to Nothing is 0, so omitting CARI_ID, or passing 0 or
        ' a negative id, leaves CARI_ID untouched. FATURA_ID below follows the same rule.
        If CARI_ID > 0 Then SQL_IRSALIYE = SQL_IRSALIYE + "CARI_ID=" + CLASS_X.strSayi(CARI_ID) + ", "
        If CARI_UNVAN <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "CARI_UNVAN='" + CLASS_X.SQL_METIN(CARI_UNVAN) + "', "
        If IRSALIYE_ISLEM_NO <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "IRSALIYE_ISLEM_NO='" + IRSALIYE_ISLEM_NO + "', "
        If FATURA_ID > 0 Then SQL_IRSALIYE = SQL_IRSALIYE + "FATURA_ID=" + CLASS_X.strSayi(FATURA_ID) + ", "
        If FATURA_NO <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "FATURA_NO='" + FATURA_NO + "', "
        If FATURA_TARIH <> Nothing Then SQL_IRSALIYE = SQL_IRSALIYE + "FATURA_TARIH='" + FATURA_TARIH + "', "
        ' DML and DMS are stamped on every update whatever else changed; DMS receives the id of
        ' the current user from ElleFen.KullaniciID.
        SQL_IRSALIYE = SQL_IRSALIYE + "DML=" + KAYIT_DML + ", "
        SQL_IRSALIYE = SQL_IRSALIYE + "DMS=" + CStr(ElleFen.KullaniciID) + " "
        ' SORGU_ID is the only row filter, so the statement changes at most the row with that
        ' IRSALIYE_ID.
        SQL_IRSALIYE = SQL_IRSALIYE + "WHERE IRSALIYE_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)


        ' Writes an audit row: TABLE_ID holds the user id, ISLEM_ID is 4 for an update, and
        ' COMMAND_STATEMENT holds the caller's SORGUKOLON text. The same layout, with 3 instead of
        ' 4, is used by the SIL methods.
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 4, "
        ' Now is joined into the SQL as text, so the stored timestamp's format follows the
        ' machine's date and culture settings.
        SQL_DMS = SQL_DMS + "('" + Now + "'), " & CLASS_X.strSayi(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub



    ''' <summary>
    ''' Inserts one irsaliye row with every column supplied. The VALUES list is matched to the
    ''' column list purely by position, so a column added to or moved in the list needs its value at
    ''' the same place.
    ''' </summary>
    Public Sub IRSALIYE_KAYIT_EKLE(ByVal IRSALIYE_NO As String, ByVal IRSALIYE_TURU As String, ByVal IRSALIYE_DURUMU As String, ByVal ACIKLAMA As String,
                                   ByVal IRSALIYE_TARIH As String, ByVal ARA_TUTAR As String, ByVal KDV_TIP As String, ByVal KDV_TUTAR As String, ByVal ISKONTO_TUTAR As String,
                                   ByVal INDIRIM_TURU As String, ByVal INDIRIM_TUTAR As String, ByVal TOPLAM_TUTAR As String, ByVal GENEL_TOPLAM_TUTAR As String,
                                   ByVal CARI_ID As Long, ByVal CARI_UNVAN As String, ByVal IRSALIYE_ISLEM_NO As String,
                                   Optional FATURA_ID As Long = Nothing, Optional FATURA_NO As String = Nothing, Optional FATURA_TARIH As String = Nothing)
        ' The column list ends with FATURA_ID, FATURA_NO, FATURA_TARIH, DMS, DOB, NEXTDOKUMAN; the
        ' tail of the VALUES list fills these in that order.
        Dim SQL_IRSALIYE As String = "INSERT INTO irsaliye (DOCUMENT_NO, IRSALIYE_TURU, IRSALIYE_DURUMU, ACIKLAMA, DOC_DATE, TOTAL_VAT_EXCLUDED, KDV_TIP, TOTAL_VAT, TOTAL_DISCOUNTS, "
        SQL_IRSALIYE = SQL_IRSALIYE + "INDIRIM_TURU, TOTAL_DISCOUNTSB, TOTAL, GENERAL_TOTAL, "
        SQL_IRSALIYE = SQL_IRSALIYE + "CARI_ID, CARI_UNVAN, IRSALIYE_ISLEM_NO, DML, DMV, FATURA_ID, FATURA_NO, FATURA_TARIH, DMS, DOB, NEXTDOKUMAN"
        SQL_IRSALIYE = SQL_IRSALIYE + ")VALUES ("
        ' IRSALIYE_NO, IRSALIYE_TURU and IRSALIYE_DURUMU are quoted without passing through
        ' SQL_METIN, unlike ACIKLAMA and CARI_UNVAN.
        SQL_IRSALIYE = SQL_IRSALIYE + "'" + IRSALIYE_NO + "', '" + IRSALIYE_TURU + "', '" + IRSALIYE_DURUMU + "', "
        SQL_IRSALIYE = SQL_IRSALIYE + "'" + CLASS_X.SQL_METIN(ACIKLAMA) + "', '" + IRSALIYE_TARIH + "', "
        SQL_IRSALIYE = SQL_IRSALIYE + CLASS_X.nokta_WITH_ALL(ARA_TUTAR) + ", '" + KDV_TIP + "', "
        SQL_IRSALIYE = SQL_IRSALIYE + CLASS_X.nokta_WITH_ALL(KDV_TUTAR) + ", " + CLASS_X.nokta_WITH_ALL(ISKONTO_TUTAR) + ", "
        SQL_IRSALIYE = SQL_IRSALIYE + "'" + INDIRIM_TURU + "', " + CLASS_X.nokta_WITH_ALL(INDIRIM_TUTAR) + ", " + CLASS_X.nokta_WITH_ALL(TOPLAM_TUTAR) + ", " + CLASS_X.nokta_WITH_ALL(GENEL_TOPLAM_TUTAR) + ", "
        SQL_IRSALIYE = SQL_IRSALIYE + CLASS_X.strSayi(CARI_ID) + ", '" + CLASS_X.SQL_METIN(CARI_UNVAN) + "', '" & IRSALIYE_ISLEM_NO & "', "
        ' These two values fill DML and DMV, the two columns after IRSALIYE_ISLEM_NO.
        SQL_IRSALIYE = SQL_IRSALIYE + CLASS_X.strSayi(KAYIT_DMS) + ", " + CLASS_X.strSayi(KAYIT_DML) + ", "
        ' With FATURA_ID omitted its Long default 0 is written, and an omitted FATURA_NO or
        ' FATURA_TARIH is quoted as an empty string literal.
        SQL_IRSALIYE = SQL_IRSALIYE + CLASS_X.strSayi(FATURA_ID) + ", '" + FATURA_NO + "', '" + FATURA_TARIH + "', "
        ' The user id goes into DMS, KAYIT_DOB into DOB, and KAYIT_DURUM closes the list as
        ' NEXTDOKUMAN.
        SQL_IRSALIYE = SQL_IRSALIYE + CStr(ElleFen.KullaniciID) + ", " + CLASS_X.strSayi(KAYIT_DOB) + ", "
        SQL_IRSALIYE = SQL_IRSALIYE + CStr(KAYIT_DURUM) + ")"

        ' The new IRSALIYE_ID is not returned here; IRSALIYE_KAYDET reads it back with a separate
        ' query after calling this method.
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)


    End Sub


    ''' <summary>
    ''' Inserts one stock line of a delivery note. IRSALIYE_ID must be the id of an existing
    ''' irsaliye row. Quantity, prices and amounts come in as strings and are formatted by
    ''' nokta_WITH_ALL, while STOK_KDV_YUZDESI is an Integer.
    ''' </summary>
    Public Sub IRSALIYE_HAREKET_KAYIT_EKLE(ByVal IRSALIYE_ID As Long, ByVal IRSALIYE_NO As String, ByVal HAREKET_TARIH As String, ByVal STOK_ID As Long,
                                           ByVal STOK_KODU As String, ByVal STOK_BARKODU As String, ByVal STOK_ADI As String, ByVal MIKTAR As String, ByVal STOK_BIRIM As String,
                                           ByVal STOK_FIYAT As String, ByVal STOK_ISB_FIYAT As String, ByVal STOK_IS_TUTAR As String, ByVal STOK_KDV As String, ByVal STOK_KDV_YUZDESI As Integer, ByVal STOK_KDV_TUTAR As String,
                                           ByVal STOK_ISK_TURU As String, ByVal STOK_ISKONTO_YUZDE As String, ByVal STOK_ISKONTO_TUTAR As String, ByVal STOK_TOPLAM_TUTAR As String)

        ' The column list is split over two strings; together they must keep the same order as the
        ' values appended below.
        Dim SQL_IRSALIYE_HAREKET As String = "INSERT INTO irsaliye_hareket (IRSALIYE_ID, IRSALIYE_NO, HAREKET_TARIH, STOK_ID, STOK_KODU, STOK_BARKODU, STOK_ADI, STOK_MIKTAR, STOK_BIRIM, STOK_FIYAT, STOK_ISB_FIYAT, STOK_IS_TUTAR, STOK_KDV, "

        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_KDV_YUZDESI, STOK_KDV_TUTAR, STOK_ISK_TURU, STOK_ISKONTO_YUZDE, STOK_ISKONTO_TUTAR, STOK_TOPLAM_TUTAR, DML, DMV, DMS, DOB, NEXTDOKUMAN"
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + ")VALUES ("
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CStr(IRSALIYE_ID) + ", '" + IRSALIYE_NO + "', '" + HAREKET_TARIH + "', "
        ' The stock code, barcode and name pass through SQL_METIN before quoting; IRSALIYE_NO and
        ' HAREKET_TARIH above do not.
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CStr(STOK_ID) + ", '" + CLASS_X.SQL_METIN(STOK_KODU) + "', '" + CLASS_X.SQL_METIN(STOK_BARKODU) + "', '" + CLASS_X.SQL_METIN(STOK_ADI) + "', " + CLASS_X.nokta_WITH_ALL(MIKTAR) + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "'" + CLASS_X.SQL_METIN(STOK_BIRIM) + "', " + CLASS_X.nokta_WITH_ALL(STOK_FIYAT) + ", " + CLASS_X.nokta_WITH_ALL(STOK_ISB_FIYAT) + ", " + CLASS_X.nokta_WITH_ALL(STOK_IS_TUTAR) + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "'" + STOK_KDV + "', " + CLASS_X.strSayi(STOK_KDV_YUZDESI) + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CLASS_X.nokta_WITH_ALL(STOK_KDV_TUTAR) + ", '" + STOK_ISK_TURU + "', "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CLASS_X.nokta_WITH_ALL(STOK_ISKONTO_YUZDE) + ", " + CLASS_X.nokta_WITH_ALL(STOK_ISKONTO_TUTAR) + ", " + CLASS_X.nokta_WITH_ALL(STOK_TOPLAM_TUTAR) + ", "
        ' The trailing values DML, DMV, DMS, DOB and NEXTDOKUMAN follow the same pattern as
        ' IRSALIYE_KAYIT_EKLE: KAYIT_DMS, KAYIT_DML, user id, KAYIT_DOB, KAYIT_DURUM.
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CLASS_X.strSayi(KAYIT_DMS) + ", " + CLASS_X.strSayi(KAYIT_DML) + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CStr(ElleFen.KullaniciID) + ", " + CLASS_X.strSayi(KAYIT_DOB) + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + CStr(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_HAREKET)

    End Sub

    ''' <summary>
    ''' Writes one logtable row with ISLEM_ID 3 and SORGUKOLON as the statement text. The only
    ''' statement issued is that INSERT; SORGU_ID does not appear in it.
    ''' </summary>
    Public Sub IRSALIYE_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 3, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " + CStr(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Same log entry as IRSALIYE_SIL, with ISLEM_ID 3, for a stock line; the statement is built
    ''' only from the user id, the time, KAYIT_DML, SORGUKOLON and KAYIT_DURUM.
    ''' </summary>
    Public Sub IRSALIYE_HAREKET_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 3, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " + CStr(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Physically deletes the irsaliye_hareket row with the given IRSALIYE_HAREKET_ID and writes no
    ''' logtable entry. Pair it with IRSALIYE_HAREKET_SIL if an audit row is wanted.
    ''' </summary>
    Public Sub IRSALIYE_HAREKET_SIL_DELETE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim SQL_DMS As String = "DELETE FROM irsaliye_hareket WHERE IRSALIYE_HAREKET_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Updates one irsaliye_hareket row by IRSALIYE_HAREKET_ID with only the given fields, then
    ''' logs with ISLEM_ID 4. It has the same shape, empty-string rule and trailing DML and DMS
    ''' clauses as IRSALIYE_KAYIT_GUNCELLE.
    ''' </summary>
    Public Sub IRSALIYE_HAREKET_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal IRSALIYE_ID As Integer = Nothing, Optional ByVal IRSALIYE_NO As String = Nothing,
                                 Optional ByVal HAREKET_TARIH As String = Nothing, Optional ByVal STOK_ID As Integer = Nothing, Optional ByVal STOK_KODU As String = Nothing, Optional ByVal STOK_BARKODU As String = Nothing,
                                 Optional ByVal STOK_ADI As String = Nothing, Optional ByVal MIKTAR As String = Nothing, Optional ByVal STOK_BIRIM As String = Nothing,
                                 Optional ByVal STOK_FIYAT As String = Nothing, Optional ByVal STOK_KDV As String = Nothing, Optional ByVal STOK_KDV_YUZDESI As Integer = Nothing, Optional ByVal STOK_KDV_TUTAR As String = Nothing,
                                 Optional ByVal STOK_ISKONTO_YUZDE As String = Nothing, Optional ByVal STOK_ISKONTO_TUTAR As String = Nothing, Optional ByVal STOK_TOPLAM_TUTAR As String = Nothing)
        Dim SQL_IRSALIYE_HAREKET As String = "UPDATE irsaliye_hareket SET "
        ' IRSALIYE_ID and STOK_ID are Integer here, unlike the Long used in the insert. A value of
        ' 0 or below, including the omitted default, leaves the column unchanged.
        If IRSALIYE_ID > 0 Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "IRSALIYE_ID=" + CLASS_X.strSayi(IRSALIYE_ID) + ", "
        If IRSALIYE_NO <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "IRSALIYE_NO='" + IRSALIYE_NO + "', "
        If HAREKET_TARIH <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "HAREKET_TARIH='" + HAREKET_TARIH + "', "
        If STOK_ID > 0 Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_ID=" + CStr(STOK_ID) + ", "
        If STOK_KODU <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_KODU='" + CLASS_X.SQL_METIN(STOK_KODU) + "', "
        If STOK_BARKODU <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_BARKODU='" + CLASS_X.SQL_METIN(STOK_BARKODU) + "', "
        If STOK_ADI <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_ADI='" + CLASS_X.SQL_METIN(STOK_ADI) + "', "
        If MIKTAR <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_MIKTAR=" + CLASS_X.nokta_WITH_ALL(MIKTAR) + ", "
        If STOK_BIRIM <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_BIRIM='" + CLASS_X.SQL_METIN(STOK_BIRIM) + "', "
        If STOK_FIYAT <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_FIYAT=" + CLASS_X.nokta_WITH_ALL(STOK_FIYAT) + ", "
        If STOK_KDV <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_KDV='" + STOK_KDV + "', "
        ' A VAT percentage of 0 cannot be written by this method, because 0 is treated as not
        ' given; only positive values reach the SET list.
        If STOK_KDV_YUZDESI > 0 Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_KDV_YUZDESI=" + CLASS_X.strSayi(STOK_KDV_YUZDESI) + ", "
        If STOK_KDV_TUTAR <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_KDV_TUTAR=" + CLASS_X.nokta_WITH_ALL(STOK_KDV_TUTAR) + ", "
        If STOK_ISKONTO_YUZDE <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_ISKONTO_YUZDE=" + CLASS_X.nokta_WITH_ALL(STOK_ISKONTO_YUZDE) + ", "
        If STOK_ISKONTO_TUTAR <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_ISKONTO_TUTAR=" + CLASS_X.nokta_WITH_ALL(STOK_ISKONTO_TUTAR) + ", "
        If STOK_TOPLAM_TUTAR <> Nothing Then SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "STOK_TOPLAM_TUTAR=" + CLASS_X.nokta_WITH_ALL(STOK_TOPLAM_TUTAR) + ", "
        ' DML and DMS are always appended last, which keeps the SET list from ending in a comma
        ' even when no optional field is given.
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "DML=" + KAYIT_DML + ", "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "DMS=" + CStr(ElleFen.KullaniciID) + " "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "WHERE IRSALIYE_HAREKET_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_HAREKET)

        ' The log entry is written only after the UPDATE succeeded; an exception from the UPDATE
        ' skips it.
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 4, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " & CLASS_X.strSayi(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Marks a delivery note as cancelled by setting its DMS to the formatted value of "-1",
    ''' instead of deleting the row. SORGUKOLON is not used and no log row is written.
    ''' </summary>
    Public Sub IRSALIYE_IPTALET(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim SQL_IRSALIYE As String = "UPDATE irsaliye SET "
        ' strSayi is taken from CLASS_SQL_ALTBUTTON_VERITABANI_X here, while most other statements
        ' use CLASS_X.
        SQL_IRSALIYE = SQL_IRSALIYE + "DMS=" + CLASS_SQL_ALTBUTTON_VERITABANI_X.strSayi("-1")
        SQL_IRSALIYE = SQL_IRSALIYE + " WHERE IRSALIYE_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE)
    End Sub

    ''' <summary>
    ''' Same cancellation marking as IRSALIYE_IPTALET, with DMS set from "-1", applied to one
    ''' irsaliye_hareket row by its id.
    ''' </summary>
    Public Sub IRSALIYE_HAREKET_IPTALET(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim SQL_IRSALIYE_HAREKET As String = "UPDATE irsaliye_hareket SET "
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + "DMS=" + CLASS_SQL_ALTBUTTON_VERITABANI_X.strSayi("-1")
        SQL_IRSALIYE_HAREKET = SQL_IRSALIYE_HAREKET + " WHERE IRSALIYE_HAREKET_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_HAREKET)
    End Sub
    ''' <summary>
    ''' Like BELGE_NO1 and BELGE_NO2, these are filled once at construction from
    ''' Degerler.BelgeNoYaz, despite being declared further down.
    ''' </summary>
    Dim BELGE_NO3 As String = Degerler.BelgeNoYaz

    Dim BELGE_NO4 As String = Degerler.BelgeNoYaz
    ''' <summary>
    ''' Updates one irsaliye_islem_hareket row by its id and then logs with ISLEM_ID 4. All
    ''' parameters are required, but numbers at or below 0 and empty strings are still skipped as in
    ''' the other update methods.
    ''' </summary>
    Public Sub IRSALIYE_ISLEM_HAREKET_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, IRSALIYE_ID As Long, IRSALIYE_ISLEM_NO As String, TARIH As String, ISLEM_TURU As String, ISLEM_HAREKET_ID As Long, ISLEM_HAREKET_ADI As String, ISLEM_TUTAR As String, STOK_HAREKET_ISLE As Boolean, CARI_HAREKET_ISLE As Boolean)
        Dim SQL_IRSALIYE_ISLEM_HAREKET As String = "UPDATE irsaliye_islem_hareket SET "
        ' Unlike the other id columns, IRSALIYE_ID is written as a quoted literal here.
        If IRSALIYE_ID > 0 Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "IRSALIYE_ID='" + CLASS_X.strSayi(IRSALIYE_ID) + "', "
        If IRSALIYE_ISLEM_NO <> Nothing Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "IRSALIYE_ISLEM_NO='" + IRSALIYE_ISLEM_NO + "', "
        If TARIH <> Nothing Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "TARIH='" + TARIH + "', "
        If ISLEM_TURU <> Nothing Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "ISLEM_TURU='" + ISLEM_TURU + "', "
        If ISLEM_HAREKET_ID > 0 Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "ISLEM_HAREKET_ID=" + CLASS_X.strSayi(ISLEM_HAREKET_ID) + ", "
        If ISLEM_HAREKET_ADI <> Nothing Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "ISLEM_HAREKET_ADI='" + CLASS_X.SQL_METIN(ISLEM_HAREKET_ADI) + "', "
        If ISLEM_TUTAR <> Nothing Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "ISLEM_TUTAR=" + CLASS_X.nokta_WITH_ALL(ISLEM_TUTAR) + ", "
        ' The Boolean columns are written only when their argument is False. Passing True leaves
        ' the stored STOK_HAREKET_ISLE or CARI_HAREKET_ISLE value as it was.
        If STOK_HAREKET_ISLE = False Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "STOK_HAREKET_ISLE = " + Degerler.strSayi(STOK_HAREKET_ISLE) + ", "
        If CARI_HAREKET_ISLE = False Then SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "CARI_HAREKET_ISLE = " + Degerler.strSayi(CARI_HAREKET_ISLE) + ", "
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "DML=" + KAYIT_DML + ", "
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "DMS=" + CStr(ElleFen.KullaniciID) + " "
        ' SORGU_ID matches IRSALIYE_ISLEM_HAREKET_ID, not the delivery note id passed as
        ' IRSALIYE_ID.
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "WHERE IRSALIYE_ISLEM_HAREKET_ID=" + CStr(SORGU_ID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_ISLEM_HAREKET)

        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 4, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " & CLASS_X.strSayi(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Inserts one operation row for a delivery note. The two Boolean flags go through
    ''' CLASS_X.strSayi, and ACIKLAMA is the last column, after the fixed bookkeeping columns.
    ''' </summary>
    Public Sub IRSALIYE_ISLEM_HAREKET_EKLE(ByVal IRSALIYE_ID As Long, ByVal IRSALIYE_ISLEM_NO As String, ByVal TARIH As String, ByVal ISLEM_TURU As String, ByVal ISLEM_HAREKET_ID As Long,
                                           ByVal ISLEM_HAREKET_ADI As String, ByVal ISLEM_TUTAR As String, ByVal STOK_HAREKET_ISLE As Boolean, ByVal CARI_HAREKET_ISLE As Boolean, ByVal ACIKLAMA As String)

        Dim SQL_IRSALIYE_ISLEM_HAREKET As String = "INSERT INTO irsaliye_islem_hareket (IRSALIYE_ID, IRSALIYE_ISLEM_NO, TARIH, ISLEM_TURU, ISLEM_HAREKET_ID, ISLEM_HAREKET_ADI, ISLEM_TUTAR, STOK_HAREKET_ISLE, CARI_HAREKET_ISLE"
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + ", DML, DMV, DMS, DOB, NEXTDOKUMAN, ACIKLAMA) VALUES ("
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CLASS_X.strSayi(IRSALIYE_ID) + ", '" + IRSALIYE_ISLEM_NO + "', '" + TARIH + "', "
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + "'" + ISLEM_TURU + "', " + CLASS_X.strSayi(ISLEM_HAREKET_ID) + ", '" + CLASS_X.SQL_METIN(ISLEM_HAREKET_ADI) + "', "
        ' The column order here is STOK_HAREKET_ISLE then CARI_HAREKET_ISLE, and the values follow
        ' it.
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CLASS_X.nokta_WITH_ALL(ISLEM_TUTAR) + ", " + CLASS_X.strSayi(STOK_HAREKET_ISLE) + ", " + CLASS_X.strSayi(CARI_HAREKET_ISLE) + ", "
        ' Here DML receives KAYIT_DML and DMV receives KAYIT_DMS, the opposite order from the
        ' irsaliye and irsaliye_hareket inserts.
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CLASS_X.strSayi(KAYIT_DML) + ", "
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CLASS_X.strSayi(KAYIT_DMS) + ", "
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CStr(ElleFen.KullaniciID) + ", " + CLASS_X.strSayi(KAYIT_DOB) + ", "
        ' KAYIT_DURUM fills NEXTDOKUMAN, and the description passed through SQL_METIN closes the
        ' VALUES list.
        SQL_IRSALIYE_ISLEM_HAREKET = SQL_IRSALIYE_ISLEM_HAREKET + CStr(KAYIT_DURUM) + ", '" & CLASS_X.SQL_METIN(ACIKLAMA) & "')"
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_ISLEM_HAREKET)
    End Sub

    ''' <summary>
    ''' Writes one ISLEM_ID 3 log row for an operation row, using SORGU_KOLON as the statement text.
    ''' It issues no statement against irsaliye_islem_hareket.
    ''' </summary>
    Public Sub IRSALIYE_ISLEM_SIL(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String)
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 3, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " + CStr(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGU_KOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub


    ''' <summary>
    ''' Inserts the extra-info row of a delivery note. IRSALIYE_ID links it to irsaliye, and DMS
    ''' receives KAYIT_DURUM rather than a user id.
    ''' </summary>
    Public Sub IRSALIYE_KAYIT_EKBILGI_EKLE(IRSALIYE_ID As Long, SEVK_TARIHI As String, CARI_ID As Long, CARI_UNVANI As String, CARI_YETKILI As String, CARI_ADRESI As String, VERGI_DAIRESI As String, VERGI_NO As String)
        Dim SQL_IRSALIYE_EKBILGI As String = "INSERT INTO irsaliye_ekbilgi (IRSALIYE_ID, SEVK_TARIHI, CARI_ID, CARI_UNVANI, CARI_YETKILI, CARI_ADRESI, VERGI_DAIRESI, VERGI_NO, DMS) VALUES ("
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + CLASS_X.strSayi(IRSALIYE_ID) + ", '" + SEVK_TARIHI + "', " + CLASS_X.strSayi(CARI_ID) + ", '" + CLASS_X.SQL_METIN(CARI_UNVANI) + "', "
        ' Every text field of the account, including the tax number, passes through SQL_METIN;
        ' SEVK_TARIHI above is quoted unchanged.
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "'" + CLASS_X.SQL_METIN(CARI_YETKILI) + "', '" + CLASS_X.SQL_METIN(CARI_ADRESI) + "', '" + CLASS_X.SQL_METIN(VERGI_DAIRESI) + "', '" + CLASS_X.SQL_METIN(VERGI_NO) + "', " + CStr(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_EKBILGI)
    End Sub

    ''' <summary>
    ''' Updates extra info matched by IRSALIYE_ID, passed as SORGUID, not by an id of its own. Every
    ''' irsaliye_ekbilgi row carrying that delivery note id is changed, and then a log row with
    ''' ISLEM_ID 4 is written.
    ''' </summary>
    Public Sub IRSALIYE_KAYIT_EKBILGI_GUNCELLE(SORGUID As Long, SORGUKOLON As String, SEVK_TARIHI As String, CARI_ID As Long, CARI_UNVANI As String, CARI_YETKILI As String, CARI_ADRESI As String, VERGI_DAIRESI As String, VERGI_NO As String)
        Dim SQL_IRSALIYE_EKBILGI As String = "UPDATE irsaliye_ekbilgi SET "
        If SEVK_TARIHI <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "SEVK_TARIHI='" + SEVK_TARIHI + "', "
        ' CARI_ID is written only when positive; an empty string for any text argument leaves that
        ' column as is.
        If CARI_ID > 0 Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "CARI_ID=" + CLASS_X.strSayi(CARI_ID) + ", "
        If CARI_UNVANI <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "CARI_UNVANI='" + CLASS_X.SQL_METIN(CARI_UNVANI) + "', "
        If CARI_YETKILI <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "CARI_YETKILI='" + CLASS_X.SQL_METIN(CARI_YETKILI) + "', "
        If CARI_ADRESI <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "CARI_ADRESI='" + CLASS_X.SQL_METIN(CARI_ADRESI) + "', "
        If VERGI_DAIRESI <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "VERGI_DAIRESI='" + CLASS_X.SQL_METIN(VERGI_DAIRESI) + "', "
        If VERGI_NO <> Nothing Then SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "VERGI_NO='" + CLASS_X.SQL_METIN(VERGI_NO) + "', "
        ' DMS is always set, to KAYIT_DURUM, and carries no trailing comma, so the SET list stays
        ' valid even with no optional field given.
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "DMS=" + CStr(KAYIT_DURUM)
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + " WHERE IRSALIYE_ID=" + CStr(SORGUID)
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_EKBILGI)

        ' This log entry uses CStr(KAYIT_DML) where the other update methods use CLASS_X.strSayi;
        ' the row layout is otherwise the same.
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 4, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " + CStr(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGUKOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Writes one ISLEM_ID 3 log row for extra info and issues no statement against
    ''' irsaliye_ekbilgi.
    ''' </summary>
    Public Sub IRSALIYE_EKBILGI_SIL(SORGU_ID As Long, SORGU_KOLON As String)
        Dim SQL_DMS As String = "INSERT INTO logtable (TABLE_ID, ISLEM_ID, UPDATE_DATE, COMMAND_DML, COMMAND_STATEMENT, DMS)"
        SQL_DMS = SQL_DMS + "VALUES (" + CStr(ElleFen.KullaniciID) + ", 3, "
        SQL_DMS = SQL_DMS + "('" + Now + "'), " + CStr(KAYIT_DML) + ", "
        SQL_DMS = SQL_DMS + "('" + SORGU_KOLON + "'), " & CLASS_X.strSayi(KAYIT_DURUM) + ")"
        SQL_DATABASE_SOURCE_X(SQL_DMS)
    End Sub

    ''' <summary>
    ''' Links a delivery note to an invoice by overwriting FATURA_ID, FATURA_NO and FATURA_TARIH.
    ''' All three are written even when empty or 0. DMS is set to KAYIT_DURUM, and no log row is
    ''' written.
    ''' </summary>
    Public Sub IRSALIYE_FATURA_BILGI_GUNCELLE(IRSALIYE_ID As Long, FATURA_ID As Long, FATURA_NO As String, FATURA_TARIH As String)
        Dim SQL_IRSALIYE_EKBILGI As String = "UPDATE irsaliye SET "
        ' The ids here are written as quoted literals, both in SET and in the WHERE clause.
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "FATURA_ID='" + CStr(FATURA_ID) + "', "
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "FATURA_NO='" + CStr(FATURA_NO) + "', "
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "FATURA_TARIH='" + CStr(FATURA_TARIH) + "', "
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + "DMS=" + CStr(KAYIT_DURUM)
        SQL_IRSALIYE_EKBILGI = SQL_IRSALIYE_EKBILGI + " WHERE IRSALIYE_ID='" + CStr(IRSALIYE_ID) + "'"
        SQL_DATABASE_SOURCE_X(SQL_IRSALIYE_EKBILGI)
    End Sub

    ''' <summary>
    ''' Saves the delivery note of an invoice as Cls_Fatura.FATURA_KAYDET passes it: account id (3),
    ''' delivery note number (8) and date (9), kind (10), and the invoice's number (13), with the
    ''' invoice saved last. Returns the delivery note's id.
    ''' </summary>
    Public Function IRSALIYE_KAYDET(ByVal ParamArray D() As Object) As Long
        ' The invoice id is read from ElleFen.SelectionLoader.dol.FATURA_ID_AL at this point, not
        ' taken from D.
        Dim FATURA_ID As Long = ElleFen.SelectionLoader.dol.FATURA_ID_AL
        ' Most columns are filled with placeholders: "0" for every amount and "" for the status,
        ' description, VAT type, discount type and account title. D(8) is used both as DOCUMENT_NO
        ' and as IRSALIYE_ISLEM_NO, and D(14) becomes FATURA_TARIH. D(3) must convert to Long.
        IRSALIYE_KAYIT_EKLE(CStr(D(8)), D(10).ToString(), "", "", CStr(D(9)), "0", "", "0", "0", "", "0", "0", "0", CLng(D(3)), "", CStr(D(8)), FATURA_ID, CStr(D(13)), CStr(D(14)))
        ' The new row's id is taken as the highest IRSALIYE_ID. This is the row just inserted only
        ' if no row with a higher id was added in between.
        SQL_DATABASE_SOURCE_X("SELECT FIRST 1 IRSALIYE_ID FROM IRSALIYE ORDER BY IRSALIYE_ID DESC")
        ' If the query returns no row, 0 is returned instead of an id.
        Return If(SQL_DATASET.Tables(0).Rows.Count = 0, 0, CLng(SQL_DATASET.Tables(0).Rows(0).Item(0)))
    End Function
End Class
End Namespace
