Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
''' <summary>
''' Class_SQL_Cari builds Firebird SQL text for the CARI and CARI_HAREKET tables. Reads go through
''' SQL_DATABASE_SOURCE_X into the shared SQL_DATASET. Writes are passed as finished strings to
''' SQL_KOMUT_CALISTIR, always with False as the second argument.
''' </summary>
Public Class Class_SQL_Cari
    ''' <summary>
    ''' The connection is built once per instance from userDataToken. It is kept closed between
    ''' calls and opened only for the length of one query in SQL_DATABASE_SOURCE_X.
    ''' </summary>
    Public SQL_CONNECTX As New FbConnection(userDataToken)
    Dim SQL_COMMAND As FbCommand
    Dim SQL_DATAADAPTER As New FbDataAdapter
    ''' <summary>
    ''' Holds the result of the most recent SQL_DATABASE_SOURCE_X call only. The two properties read
    ''' Tables(0) from it straight after their own query, so a query run in between would change
    ''' what they see.
    ''' </summary>
    Dim SQL_DATASET As New DataSet
    Dim FONK As New Class1
    ''' <summary>
    ''' An already open connection is closed before Open, because calling Open on an open ADO.NET
    ''' connection throws. Open sits outside the Try, so a failed Open leaves nothing to close. The
    ''' Finally closes the connection even when Fill throws, and in that case SQL_DATASET is left as
    ''' the new empty DataSet.
    ''' </summary>
    Public Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)
        If SQL_CONNECTX.State = ConnectionState.Open Then
            SQL_CONNECTX.Close()
        End If
        SQL_CONNECTX.Open()
        Try
            SQL_COMMAND = New FbCommand(CMD_SOURCE, SQL_CONNECTX)
            ' A fresh DataSet on each call means the first result set of this query always lands
            ' in Tables(0), instead of being merged into tables left over from an earlier query.
            SQL_DATASET = New DataSet
            SQL_DATAADAPTER = New FbDataAdapter(SQL_COMMAND)
            Dim AdaptedStatement As Integer = SQL_DATAADAPTER.Fill(SQL_DATASET)
        Finally
            SQL_CONNECTX.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Each read runs a full query. Sorting by ID descending puts the highest ID in row 0, and
    ''' Item(0) is taken as that ID, so this relies on ID being the first column returned by Select
    ''' *. For example, if the highest ID is 41 the property returns 42, and an empty table gives 1.
    ''' The Object value in the cell is converted at run time for the addition.
    ''' </summary>
    Public ReadOnly Property CARI_ID_URET() As Long
        Get
            Me.SQL_DATABASE_SOURCE_X("Select * From CARI ORDER BY ID DESC")
            If (SQL_DATASET.Tables(0).Rows.Count = 0) Then
                Return 1
            Else
                Return SQL_DATASET.Tables(0).Rows(0).Item(0) + 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Runs the same query as CARI_ID_URET and passes FONK.KARAKTER_DONDUR the first column of the
    ''' top row with 13, or 0 with 13 when the table is empty. Unlike CARI_ID_URET, the value is not
    ''' incremented first.
    ''' </summary>
    Public ReadOnly Property CARI_KODU_URET() As String
        Get
            Me.SQL_DATABASE_SOURCE_X("Select * From CARI ORDER BY ID DESC")
            If (SQL_DATASET.Tables(0).Rows.Count = 0) Then
                Return FONK.KARAKTER_DONDUR(0, 13)
            Else
                Return FONK.KARAKTER_DONDUR(SQL_DATASET.Tables(0).Rows(0).Item(0), 13)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Inserts one CARI_HAREKET row carrying both the credit and the debit amount. ISLEMNO,
    ''' ACIKLAMA, CARI_KODU and CARI_UNVANI pass through FONK.SQL_METIN, the amounts pass through
    ''' FONK.FORMAT_NOKTA, and TARIH and ISLEM_TURU go in unchanged. The period, identity and
    ''' carry-over values come from members rather than parameters. The edit timestamp is the short
    ''' date through FORMAT_NOKTA_2, then a space, then the long time. Every value, numbers
    ''' included, is written as a quoted literal.
    ''' </summary>
    Public Sub CARI_HAREKET___DEVIR_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal ALACAK_TUTAR As String, ByVal BORC_TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
        SQL_KOMUT_CALISTIR("Insert Into CARI_HAREKET ( TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,ALACAK_TUTAR,BORC_TUTAR,CARI_ID,CARI_KODU,CARI_UNVANI,DONEM,DONEMLISTESI,YEARLY_IDENTITYNO,DEVIR_DURUMU,YEARLY_IDENTITY,DUZENLENME_TARIHI )Values ('" +
            TARIH + "','" +
            FONK.SQL_METIN(ISLEMNO) + "','" +
            ISLEM_TURU + "','" +
            FONK.SQL_METIN(ACIKLAMA) + "','" +
            FONK.FORMAT_NOKTA(ALACAK_TUTAR) + "','" +
            FONK.FORMAT_NOKTA(BORC_TUTAR) + "','" +
            CStr(CARI_ID) + "','" +
            FONK.SQL_METIN(CARI_KODU) + "','" +
            FONK.SQL_METIN(CARI_UNVANI) + "','" +
            DONEMSEL + "','" +
            DONEMLISTESI + "','" +
            IdCount + "','" +
            CStr(Convert.ToInt32(DEVIR_DURUMU)) + "','" +
            nextİd + "','" +
            FORMAT_NOKTA_2(Now.ToShortDateString) + " " +
            Now.ToLongTimeString + "')", False)
    End Sub
    ''' <summary>
    ''' This is the same insert as CARI_HAREKET___DEVIR_EKLE, except that ALACAK_TUTAR is left out
    ''' of the column list, so that column gets whatever the table gives it by default.
    ''' </summary>
    Public Sub CARI_HAREKET_KAYIT_BORC_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal BORC_TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
        SQL_KOMUT_CALISTIR("Insert Into CARI_HAREKET ( TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,BORC_TUTAR,CARI_ID,CARI_KODU,CARI_UNVANI,DONEM,DONEMLISTESI,YEARLY_IDENTITYNO,DEVIR_DURUMU,YEARLY_IDENTITY,DUZENLENME_TARIHI )Values ('" +
            TARIH + "','" +
            FONK.SQL_METIN(ISLEMNO) + "','" +
            ISLEM_TURU + "','" +
            FONK.SQL_METIN(ACIKLAMA) + "','" +
            FONK.FORMAT_NOKTA(BORC_TUTAR) + "','" +
            CStr(CARI_ID) + "','" +
            FONK.SQL_METIN(CARI_KODU) + "','" +
            FONK.SQL_METIN(CARI_UNVANI) + "','" +
            DONEMSEL + "','" +
            DONEMLISTESI + "','" +
            IdCount + "','" +
            CStr(Convert.ToInt32(DEVIR_DURUMU)) + "','" +
            nextİd + "','" +
            FORMAT_NOKTA_2(Now.ToShortDateString) + " " +
            Now.ToLongTimeString + "')", False)
    End Sub
    ''' <summary>
    ''' This mirrors CARI_HAREKET_KAYIT_BORC_EKLE, with BORC_TUTAR left out of the column list
    ''' instead of ALACAK_TUTAR.
    ''' </summary>
    Public Sub CARI_HAREKET_KAYIT_ALACAK_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal ALACAK_TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
        SQL_KOMUT_CALISTIR("Insert Into CARI_HAREKET ( TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,ALACAK_TUTAR,CARI_ID,CARI_KODU,CARI_UNVANI,DONEM,DONEMLISTESI,YEARLY_IDENTITYNO,DEVIR_DURUMU,YEARLY_IDENTITY,DUZENLENME_TARIHI )Values ('" +
            TARIH + "','" +
            FONK.SQL_METIN(ISLEMNO) + "','" +
            ISLEM_TURU + "','" +
            FONK.SQL_METIN(ACIKLAMA) + "','" +
            FONK.FORMAT_NOKTA(ALACAK_TUTAR) + "','" +
            CStr(CARI_ID) + "','" +
            FONK.SQL_METIN(CARI_KODU) + "','" +
            FONK.SQL_METIN(CARI_UNVANI) + "','" +
            DONEMSEL + "','" +
            DONEMLISTESI + "','" +
            IdCount + "','" +
            CStr(Convert.ToInt32(DEVIR_DURUMU)) + "','" +
            nextİd + "','" +
            FORMAT_NOKTA_2(Now.ToShortDateString) + " " +
            Now.ToLongTimeString + "')", False)
    End Sub
    ''' <summary>
    ''' ALACAK and BAKIYE always move the same way. With TUTAR "100" and ARTI True, ALACAK goes from
    ''' 500 to 600 and BAKIYE from 200 to 300, and ARTI False subtracts instead. The update is
    ''' relative, so running it twice applies the amount twice. SORGUKOLON is pasted in as a column
    ''' name and SORGU_ID as an unquoted number.
    ''' </summary>
    Public Sub CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
        Select Case ARTI
            Case True
                SQL_KOMUT_CALISTIR("UPDATE CARI SET ALACAK=ALACAK+" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE+" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
            Case Else
                SQL_KOMUT_CALISTIR("UPDATE CARI SET ALACAK=ALACAK-" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE-" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
        End Select
    End Sub
    ''' <summary>
    ''' BORC and BAKIYE move in opposite directions. With TUTAR "100" and ARTI True, BORC goes from
    ''' 50 to 150 while BAKIYE goes from 200 to 100. Together with
    ''' CARI_KARTI_ALACAK_BAKIYE_GUNCELLE, this keeps BAKIYE shifting by ALACAK minus BORC.
    ''' </summary>
    Public Sub CARI_KARTI_BORC_BAKIYE_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
        Select Case ARTI
            Case True
                SQL_KOMUT_CALISTIR("UPDATE CARI SET BORC=BORC+" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE-" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
            Case Else
                SQL_KOMUT_CALISTIR("UPDATE CARI SET BORC=BORC-" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE+" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
        End Select
    End Sub
    ''' <summary>
    ''' Here BORC and BAKIYE move together. SATIS True adds TUTAR to both, which changes BAKIYE in
    ''' the opposite direction from CARI_KARTI_BORC_BAKIYE_GUNCELLE with ARTI True.
    ''' </summary>
    Public Sub CARI_SATIS_ALACAK_BORC_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal SATIS As Boolean)
        Select Case SATIS
            Case True
                SQL_KOMUT_CALISTIR("UPDATE CARI SET BORC=BORC+" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE+" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
            Case Else
                SQL_KOMUT_CALISTIR("UPDATE CARI SET BORC=BORC-" + FONK.FORMAT_NOKTA(TUTAR) + ",BAKIYE=BAKIYE-" + FONK.FORMAT_NOKTA(TUTAR) + " WHERE " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
        End Select
    End Sub
    ''' <summary>
    ''' The delete matches on SORGUKOLON = SORGU_ID and also requires YEARLY_IDENTITY to equal the
    ''' current nextİd. A card stored under a different YEARLY_IDENTITY value is not removed.
    ''' </summary>
    Public Sub CARI_KARTI_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional SON_ISLEM_ID As Long = 0)
        SQL_KOMUT_CALISTIR("DELETE FROM CARI WHERE YEARLY_IDENTITY='" + nextİd + "' AND " + SORGUKOLON + "=" + CStr(SORGU_ID), False)
    End Sub
    ''' <summary>
    ''' The pattern has a leading wildcard only, so it matches rows whose DONEMLISTESI ends with
    ''' DEVREDILECEK_YIL. For example, "AB" matches "XAB" but not "ABX". Every matching card is
    ''' removed, whatever its YEARLY_IDENTITY.
    ''' </summary>
    Public Sub CARI_KARTI_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        SQL_KOMUT_CALISTIR("DELETE FROM CARI WHERE DONEMLISTESI LIKE '%" + DEVREDILECEK_YIL + "'", False)
    End Sub
    ''' <summary>
    ''' SORGU_ID is a String here and is written quoted, unlike the numeric key in CARI_KARTI_SIL.
    ''' Only rows carrying the current nextİd as YEARLY_IDENTITY are deleted.
    ''' </summary>
    Public Sub CARI_HAREKET_SIL(ByVal SORGU_ID As String, ByVal SORGUKOLON As String)
        SQL_KOMUT_CALISTIR("DELETE FROM CARI_HAREKET WHERE YEARLY_IDENTITY='" + nextİd + "' AND " + SORGUKOLON + "='" + SORGU_ID + "'", False)
    End Sub
    ''' <summary>
    ''' This uses the same suffix match as CARI_KARTI_DEVIRDEN_SIL, applied to the movement rows.
    ''' </summary>
    Public Sub CARI_HAREKET_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        SQL_KOMUT_CALISTIR("DELETE FROM CARI_HAREKET WHERE DONEMLISTESI LIKE '%" + DEVREDILECEK_YIL + "'", False)
    End Sub
    ''' <summary>
    ''' Every text field passes through FONK.SQL_METIN. CARI_DURUMU becomes '1' for True and '0' for
    ''' False, and the bonus percentage is written as its integer text. ID is not in the column
    ''' list. In this insert DUZENLENME_TARIHI comes before YEARLY_IDENTITYNO, and the values follow
    ''' that same order.
    ''' </summary>
    Public Sub CARI_KARTI_EKLE(ByVal KODU As String, ByVal UNVANI As String, ByVal YETKILI As String, ByVal GRUP As String, ByVal TELEFON As String, ByVal FAKS As String, ByVal EPOSTA As String, ByVal ADRES As String, ByVal IL As String, ByVal ILCE As String, ByVal VERGI_NO As String, ByVal VERGI_DAIRESI As String, ByVal CARI_NOT As String, ByVal CARI_DURUMU As Boolean, ByVal CARI_BONUS_BARKODU As String, ByVal CARI_BONUS_YUZDESI As Integer)
        SQL_KOMUT_CALISTIR("Insert Into CARI ( KODU,UNVANI,YETKILI,GRUP,TELEFON,FAKS,EPOSTA,ADRES,IL,ILCE,VERGI_NO,VERGI_DAIRESI,DONEM,NOT_,DURUMU,CARI_BONUS_BARKODU,CARI_BONUS_YUZDESI,DONEMLISTESI,DUZENLENME_TARIHI,YEARLY_IDENTITYNO,DEVIR_DURUMU,YEARLY_IDENTITY )Values ('" +
            FONK.SQL_METIN(KODU) + "','" +
            FONK.SQL_METIN(UNVANI) + "','" +
            FONK.SQL_METIN(YETKILI) + "','" +
            FONK.SQL_METIN(GRUP) + "','" +
            FONK.SQL_METIN(TELEFON) + "','" +
            FONK.SQL_METIN(FAKS) + "','" +
            FONK.SQL_METIN(EPOSTA) + "','" +
            FONK.SQL_METIN(ADRES) + "','" +
            FONK.SQL_METIN(IL) + "','" +
            FONK.SQL_METIN(ILCE) + "','" +
            FONK.SQL_METIN(VERGI_NO) + "','" +
            FONK.SQL_METIN(VERGI_DAIRESI) + "','" +
            DONEMSEL + "','" +
            FONK.SQL_METIN(CARI_NOT) + "','" +
            CStr(Convert.ToInt32(CARI_DURUMU)) + "','" +
            FONK.SQL_METIN(CARI_BONUS_BARKODU) + "','" +
            CStr(CARI_BONUS_YUZDESI) + "','" +
            DONEMLISTESI + "','" +
            FORMAT_NOKTA_2(Now.ToShortDateString) + " " +
            Now.ToLongTimeString + "','" +
            IdCount + "','" +
            CStr(Convert.ToInt32(DEVIR_DURUMU)) + "','" +
            nextİd + "')", False)
    End Sub
    ''' <summary>
    ''' The SET list is built piece by piece. Each optional field is appended, with a trailing
    ''' comma, only when it compares unequal to Nothing. In VB a string compared with Nothing is
    ''' treated as an empty string, so both Nothing and "" leave that column unchanged, and a column
    ''' cannot be cleared to empty through this method. DURUMU and the period, identity and
    ''' timestamp columns are always written. The last of them carries no comma, so the SQL stays
    ''' well formed even if every optional field is skipped. The WHERE clause quotes SORGU_ID.
    ''' </summary>
    Public Sub CARI_KARTI_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal KODU As String, ByVal UNVANI As String, ByVal YETKILI As String, ByVal GRUP As String, ByVal TELEFON As String, ByVal FAKS As String, ByVal EPOSTA As String, ByVal ADRES As String, ByVal IL As String, ByVal ILCE As String, ByVal VERGI_NO As String, ByVal VERGI_DAIRESI As String, ByVal CARI_NOT As String, ByVal CARI_DURUMU As Boolean, ByVal CARI_BONUS_BARKODU As String, ByVal CARI_BONUS_YUZDESI As String)
        Dim SQL_CMD_X As String = "Update CARI SET "
        If KODU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "KODU='" + FONK.SQL_METIN(KODU) + "',"
        If UNVANI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "UNVANI='" + FONK.SQL_METIN(UNVANI) + "',"
        If YETKILI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "YETKILI='" + FONK.SQL_METIN(YETKILI) + "',"
        If GRUP <> Nothing Then SQL_CMD_X = SQL_CMD_X + "GRUP='" + FONK.SQL_METIN(GRUP) + "',"
        If TELEFON <> Nothing Then SQL_CMD_X = SQL_CMD_X + "TELEFON='" + FONK.SQL_METIN(TELEFON) + "',"
        If FAKS <> Nothing Then SQL_CMD_X = SQL_CMD_X + "FAKS='" + FONK.SQL_METIN(FAKS) + "',"
        If EPOSTA <> Nothing Then SQL_CMD_X = SQL_CMD_X + "EPOSTA='" + FONK.SQL_METIN(EPOSTA) + "',"
        If ADRES <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ADRES='" + FONK.SQL_METIN(ADRES) + "',"
        If IL <> Nothing Then SQL_CMD_X = SQL_CMD_X + "IL='" + FONK.SQL_METIN(IL) + "',"
        If ILCE <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ILCE='" + FONK.SQL_METIN(ILCE) + "',"
        If VERGI_NO <> Nothing Then SQL_CMD_X = SQL_CMD_X + "VERGI_NO='" + FONK.SQL_METIN(VERGI_NO) + "',"
        If VERGI_DAIRESI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "VERGI_DAIRESI='" + FONK.SQL_METIN(VERGI_DAIRESI) + "',"
        If CARI_NOT <> Nothing Then SQL_CMD_X = SQL_CMD_X + "NOT_='" + FONK.SQL_METIN(CARI_NOT) + "',"
        SQL_CMD_X = SQL_CMD_X + "DURUMU='" + CStr(Convert.ToInt32(CARI_DURUMU)) + "',"
        If CARI_BONUS_BARKODU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_BONUS_BARKODU='" + FONK.SQL_METIN(CARI_BONUS_BARKODU) + "',"
        If CARI_BONUS_YUZDESI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_BONUS_YUZDESI='" + FONK.SQL_METIN(CARI_BONUS_YUZDESI) + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEMLISTESI='" + DONEMLISTESI + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITYNO='" + IdCount + "',"
        SQL_CMD_X = SQL_CMD_X + ""
        SQL_CMD_X = SQL_CMD_X + "DUZENLENME_TARIHI='" + FORMAT_NOKTA_2(Now.ToShortDateString) + " " + Now.ToLongTimeString + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEM='" + DONEMSEL + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITY='" + nextİd + "'"
        SQL_CMD_X = SQL_CMD_X + " WHERE " + SORGUKOLON + "='" + CStr(SORGU_ID) + "'"
        SQL_KOMUT_CALISTIR(SQL_CMD_X, False)
    End Sub
    ''' <summary>
    ''' This follows the same build-up as CARI_KARTI_GUNCELLE. Here a CARI_ID of 0 also means "leave
    ''' unchanged". TARIH and ISLEM_TURU are written without FONK.SQL_METIN. Because Firebird folds
    ''' unquoted identifiers to upper case, "Tarih" refers to the TARIH column.
    ''' </summary>
    Public Sub CARI_HAREKET_BORC_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional TARIH As String = Nothing, Optional ISLEMNO As String = Nothing, Optional ISLEM_TURU As String = Nothing, Optional ACIKLAMA As String = Nothing, Optional BORC_TUTAR As String = Nothing, Optional CARI_ID As Long = 0, Optional CARI_KODU As String = Nothing, Optional CARI_UNVANI As String = Nothing)
        Dim SQL_CMD_X As String = "Update CARI_HAREKET SET "
        If TARIH <> Nothing Then SQL_CMD_X = SQL_CMD_X + "Tarih='" + TARIH + "',"
        If ISLEMNO <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ISLEMNO='" + FONK.SQL_METIN(ISLEMNO) + "',"
        If ISLEM_TURU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ISLEM_TURU='" + ISLEM_TURU + "',"
        If ACIKLAMA <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ACIKLAMA='" + FONK.SQL_METIN(ACIKLAMA) + "',"
        If BORC_TUTAR <> Nothing Then SQL_CMD_X = SQL_CMD_X + "BORC_TUTAR='" + FONK.FORMAT_NOKTA(BORC_TUTAR) + "',"
        If CARI_ID <> 0 Then SQL_CMD_X = SQL_CMD_X + "CARI_ID='" + CStr(CARI_ID) + "',"
        If CARI_KODU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_KODU='" + FONK.SQL_METIN(CARI_KODU) + "',"
        If CARI_UNVANI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_UNVANI='" + FONK.SQL_METIN(CARI_UNVANI) + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEMLISTESI='" + DONEMLISTESI + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITYNO='" + IdCount + "',"
        SQL_CMD_X = SQL_CMD_X + ""
        SQL_CMD_X = SQL_CMD_X + "DUZENLENME_TARIHI='" + FORMAT_NOKTA_2(Now.ToShortDateString) + " " + Now.ToLongTimeString + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEM='" + DONEMSEL + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITY='" + nextİd + "'"
        SQL_CMD_X = SQL_CMD_X + " WHERE " + SORGUKOLON + "='" + CStr(SORGU_ID) + "'"
        SQL_KOMUT_CALISTIR(SQL_CMD_X, False)
    End Sub
    ''' <summary>
    ''' This mirrors CARI_HAREKET_BORC_GUNCELLE, writing ALACAK_TUTAR in place of BORC_TUTAR, with
    ''' the same skip rules for Nothing, empty strings and CARI_ID 0.
    ''' </summary>
    Public Sub CARI_HAREKET_ALACAK_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional TARIH As String = Nothing, Optional ISLEMNO As String = Nothing, Optional ISLEM_TURU As String = Nothing, Optional ACIKLAMA As String = Nothing, Optional ALACAK_TUTAR As String = Nothing, Optional CARI_ID As Long = 0, Optional CARI_KODU As String = Nothing, Optional CARI_UNVANI As String = Nothing)
        Dim SQL_CMD_X As String = "Update CARI_HAREKET SET "
        If TARIH <> Nothing Then SQL_CMD_X = SQL_CMD_X + "Tarih='" + TARIH + "',"
        If ISLEMNO <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ISLEMNO='" + FONK.SQL_METIN(ISLEMNO) + "',"
        If ISLEM_TURU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ISLEM_TURU='" + ISLEM_TURU + "',"
        If ACIKLAMA <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ACIKLAMA='" + FONK.SQL_METIN(ACIKLAMA) + "',"
        If ALACAK_TUTAR <> Nothing Then SQL_CMD_X = SQL_CMD_X + "ALACAK_TUTAR='" + FONK.FORMAT_NOKTA(ALACAK_TUTAR) + "',"
        If CARI_ID <> 0 Then SQL_CMD_X = SQL_CMD_X + "CARI_ID='" + CStr(CARI_ID) + "',"
        If CARI_KODU <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_KODU='" + FONK.SQL_METIN(CARI_KODU) + "',"
        If CARI_UNVANI <> Nothing Then SQL_CMD_X = SQL_CMD_X + "CARI_UNVANI='" + FONK.SQL_METIN(CARI_UNVANI) + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEMLISTESI='" + DONEMLISTESI + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITYNO='" + IdCount + "',"
        SQL_CMD_X = SQL_CMD_X + ""
        SQL_CMD_X = SQL_CMD_X + "DUZENLENME_TARIHI='" + FORMAT_NOKTA_2(Now.ToShortDateString) + " " + Now.ToLongTimeString + "',"
        SQL_CMD_X = SQL_CMD_X + "DONEM='" + DONEMSEL + "',"
        SQL_CMD_X = SQL_CMD_X + "YEARLY_IDENTITY='" + nextİd + "'"
        SQL_CMD_X = SQL_CMD_X + " WHERE " + SORGUKOLON + "='" + CStr(SORGU_ID) + "'"
        SQL_KOMUT_CALISTIR(SQL_CMD_X, False)
    End Sub
    ''' <summary>
    ''' The row is kept and only its ISLEM_TURU is replaced with '* Iptal *'. Its amounts and the
    ''' card balances are not touched here. SORGU_ID is written unquoted.
    ''' </summary>
    Public Sub CARI_HAREKET_ISLEM_IPTAL(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String)
        SQL_KOMUT_CALISTIR("UPDATE CARI_HAREKET SET ISLEM_TURU='* Iptal *' WHERE " + SORGU_KOLON + "=" + CStr(SORGU_ID), False)
    End Sub
End Class
End Namespace
