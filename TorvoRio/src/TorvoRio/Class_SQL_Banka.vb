Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
''' <summary>
''' Builds SQL text for the KASABANKA and KASABANKA_HAREKET tables by joining strings together.
''' Reads go through SQL_DATABASE_SOURCE_X into the shared DS field. Writes are handed to
''' SQL_DATABASE_SELECT_EXECUTER, which this class calls but does not define.
''' </summary>
Public Class Class_SQL_Banka
    ''' <summary>
    ''' Each instance gets one connection, built with ElleFen.SelectionLoader.userDataToken as its
    ''' connection string. SQL_DATABASE_SOURCE_X opens and closes it around each read, so it is
    ''' normally closed between calls.
    ''' </summary>
    Public SQL_CONNECTX As New FirebirdSql.Data.FirebirdClient.FbConnection(ElleFen.SelectionLoader.userDataToken)
    ''' <summary>
    ''' Holds the command for the most recent read and is replaced on every SQL_DATABASE_SOURCE_X
    ''' call.
    ''' </summary>
    Dim Firebird_ExecuteNonQueryX As FirebirdSql.Data.FirebirdClient.FbCommand
    Dim SDA As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
    ''' <summary>
    ''' Holds the result of the latest SQL_DATABASE_SOURCE_X call. The ID and code properties read
    ''' DS.Tables(0) right after their own query. Any other read on the same instance in between
    ''' would replace what they see.
    ''' </summary>
    Dim DS As New DataSet
    ''' <summary>
    ''' Runs CMD_SOURCE as a query and leaves its rows in DS for the caller to read. A connection
    ''' left open is closed first, so Open always starts from a closed state. Open sits outside the
    ''' Try, so if it throws, the Finally does not run and DS still holds the previous result.
    ''' </summary>
    Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)
        If SQL_CONNECTX.State = ConnectionState.Open Then
            SQL_CONNECTX.Close()
        End If
        SQL_CONNECTX.Open()
        Try
            Firebird_ExecuteNonQueryX = New FbCommand(CMD_SOURCE, SQL_CONNECTX)

            ' A new DataSet on each call keeps rows from an earlier query out of Tables(0), which
            ' the properties read by position.
            DS = New DataSet
            SDA = New FirebirdSql.Data.FirebirdClient.FbDataAdapter(Firebird_ExecuteNonQueryX)
            Dim QUREY As Integer = SDA.Fill(DS)

        Finally
            ' Runs whether Fill succeeds or throws, so a failed query does not leave the
            ' connection open for the next call.
            SQL_CONNECTX.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the next KASABANKA ID as MAX(ID) + 1. MAX on an empty table returns one row holding
    ''' NULL, which the IsDBNull test maps to 1. The Rows.Count test covers a result with no rows at
    ''' all. Example: a highest ID of 41 gives 42. The number is only read, not reserved, so it
    ''' reflects the table at the moment of the call.
    ''' </summary>
    Public ReadOnly Property BANKA_ID_URET() As Long
        Get
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) FROM KASABANKA")
            If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then
                BANKA_ID_URET = 1
            Else
                BANKA_ID_URET = DS.Tables(0).Rows(0)(0) + 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Uses the same MAX(ID) + 1 rule on KASABANKA_HAREKET: an empty table gives 1, and a highest
    ''' ID of 7 gives 8.
    ''' </summary>
    Public ReadOnly Property BANKA_HAREKET_ID_URET() As Long
        Get
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) FROM KASABANKA_HAREKET")
            If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then
                BANKA_HAREKET_ID_URET = 1
            Else
                BANKA_HAREKET_ID_URET = DS.Tables(0).Rows(0)(0) + 1
            End If
        End Get
    End Property

    ''' <summary>
    ''' This helper instance supplies SAYI_DUZELT for amount text and SIRALI_KOD_NUMARA_URET for
    ''' codes. Both are defined in Class1.
    ''' </summary>
    Dim CL_SQL_HELPER As New Class1
    ''' <summary>
    ''' Doubles every single quote so text stays inside the '...' literals that the statements wrap
    ''' around it; for example, it's becomes it''s. Nothing is returned unchanged, and VB's &amp;
    ''' operator treats it as an empty string when joining.
    ''' </summary>
    Private Shared Function SQL_METIN(DEGER As String) As String
        If DEGER Is Nothing Then Return DEGER
        Return DEGER.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Builds a code from KASABANKA's highest ID by calling SIRALI_KOD_NUMARA_URET with 9 as the
    ''' second argument. It passes 0 when the table is empty or MAX is NULL, and the raw MAX(ID)
    ''' otherwise. Unlike BANKA_ID_URET, no + 1 is added in this property.
    ''' </summary>
    Public ReadOnly Property BANKA_KODU_URET() As String
        Get
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) FROM KASABANKA")
            If DS.Tables(0).Rows.Count = 0 OrElse IsDBNull(DS.Tables(0).Rows(0)(0)) Then
                BANKA_KODU_URET = CL_SQL_HELPER.SIRALI_KOD_NUMARA_URET(0, 9)
            Else
                BANKA_KODU_URET = CL_SQL_HELPER.SIRALI_KOD_NUMARA_URET(DS.Tables(0).Rows(0)(0), 9)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Inserts one KASABANKA_HAREKET row that carries both incoming and outgoing amounts. Text
    ''' values pass through SQL_METIN and amounts through SAYI_DUZELT before quoting. BANKA_ID is a
    ''' Long and is joined in directly. The trailing values come from ElleFen.SelectionLoader and
    ''' from Now, so those timestamps reflect the time of the call, not TARIH.
    ''' </summary>
    Public Sub BANKA_HAREKET___DEVIR_EKLE(TARIH As String,
                                          ISLEM_NO As String,
                                          ISLEM_TURU As String,
                                          ACIKLAMA As String,
                                          GIREN As String,
                                          CIKAN As String,
                                          BANKA_ID As Long,
                                          BANKA_KODU As String,
                                          BANKA_ADI As String)
        Dim DATA As String

        DATA = "INSERT INTO KASABANKA_HAREKET " &
                  "(TARIH," &
                  "ISLEMNO," &
                  "ISLEM_TURU," &
                  "ACILAMA," &
                  "GIREN," &
                  "CIKAN," &
                  "BANKA_ID," &
                  "BANKA_KODU," &
                  "BANKA_ADI," &
                  "SUBENO,KULLANICI_ADI,ID,ASIL_TARIH" &
                  ")VALUES('" &
                   SQL_METIN(TARIH) & "','" &
                   SQL_METIN(ISLEM_NO) & "','" &
                   SQL_METIN(ISLEM_TURU) & "','" &
                   SQL_METIN(ACIKLAMA) & "','" &
                   CL_SQL_HELPER.SAYI_DUZELT(GIREN) & "','" &
                   CL_SQL_HELPER.SAYI_DUZELT(CIKAN) & "','" &
                   BANKA_ID & "','" &
                   SQL_METIN(BANKA_KODU) & "','" &
                   SQL_METIN(BANKA_ADI) & "','" &
                   ElleFen.SelectionLoader.dms & "','" &
                   ElleFen.SelectionLoader.idCount & "','" &
                   ElleFen.SelectionLoader.nextİd & "','" &
                   Convert.ToInt32(ElleFen.SelectionLoader.dob) & "','" &
                   ElleFen.SelectionLoader.dml & "','" &
                   CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" &
                   CType(SQL_DATE_FULL(Now), String) & "')"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub
    ''' <summary>
    ''' Insert for an incoming movement. Only GIREN is supplied, so CIKAN is not named in the column
    ''' list and gets whatever the table provides for it.
    ''' </summary>
    Public Sub BANKA_HAREKET_KAYIT_GIRIS_EKLE(TARIH As String,
                                          ISLEM_NO As String,
                                          ISLEM_TURU As String,
                                          ACIKLAMA As String,
                                          GIREN As String,
                                          BANKA_ID As Long,
                                          BANKA_KODU As String,
                                          BANKA_ADI As String)
        Dim DATA As String

        DATA = "INSERT INTO KASABANKA_HAREKET " &
                  "(TARIH," &
                  "ISLEMNO," &
                  "ISLEM_TURU," &
                  "ACILAMA," &
                  "GIREN," &
                  "BANKA_ID," &
                  "BANKA_KODU," &
                  "BANKA_ADI," &
                  "SUBENO,KULLANICI_ADI,ID,ASIL_TARIH" &
                  ")VALUES('" &
                   SQL_METIN(TARIH) & "','" &
                   SQL_METIN(ISLEM_NO) & "','" &
                   SQL_METIN(ISLEM_TURU) & "','" &
                   SQL_METIN(ACIKLAMA) & "','" &
                   CL_SQL_HELPER.SAYI_DUZELT(GIREN) & "','" &
                   BANKA_ID & "','" &
                   SQL_METIN(BANKA_KODU) & "','" &
                   SQL_METIN(BANKA_ADI) & "','" &
                   ElleFen.SelectionLoader.dms & "','" &
                   ElleFen.SelectionLoader.idCount & "','" &
                   ElleFen.SelectionLoader.nextİd & "','" &
                   Convert.ToInt32(ElleFen.SelectionLoader.dob) & "','" &
                   ElleFen.SelectionLoader.dml & "','" &
                   CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" &
                   CType(SQL_DATE_FULL(Now), String) & "')"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub
    ''' <summary>
    ''' Insert for an outgoing movement. Only CIKAN is listed, so GIREN gets whatever the table
    ''' provides for it.
    ''' </summary>
    Public Sub BANKA_HAREKET_KAYIT_CIKIS_EKLE(TARIH As String,
                                          ISLEM_NO As String,
                                          ISLEM_TURU As String,
                                          ACIKLAMA As String,
                                          CIKAN As String,
                                          BANKA_ID As Long,
                                          BANKA_KODU As String,
                                          BANKA_ADI As String)
        Dim DATA As String

        DATA = "INSERT INTO KASABANKA_HAREKET " &
                  "(TARIH," &
                  "ISLEMNO," &
                  "ISLEM_TURU," &
                  "ACILAMA," &
                  "CIKAN," &
                  "BANKA_ID," &
                  "BANKA_KODU," &
                  "BANKA_ADI," &
                  "SUBENO,KULLANICI_ADI,ID,ASIL_TARIH" &
                  ")VALUES('" &
                   SQL_METIN(TARIH) & "','" &
                   SQL_METIN(ISLEM_NO) & "','" &
                   SQL_METIN(ISLEM_TURU) & "','" &
                   SQL_METIN(ACIKLAMA) & "','" &
                   CL_SQL_HELPER.SAYI_DUZELT(CIKAN) & "','" &
                   BANKA_ID & "','" &
                   SQL_METIN(BANKA_KODU) & "','" &
                   SQL_METIN(BANKA_ADI) & "','" &
                   ElleFen.SelectionLoader.dms & "','" &
                   ElleFen.SelectionLoader.idCount & "','" &
                   ElleFen.SelectionLoader.nextİd & "','" &
                   Convert.ToInt32(ElleFen.SelectionLoader.dob) & "','" &
                   ElleFen.SelectionLoader.dml & "','" &
                   CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" &
                   CType(SQL_DATE_FULL(Now), String) & "')"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub

    ''' <summary>
    ''' Changes TOPLAM_CEKILEN on the KASABANKA rows where SORGUKOLON equals SORGU_ID. ARTI True
    ''' adds the amount term and False subtracts it. SORGUKOLON is inserted as raw SQL, so it must
    ''' be a real column name. SORGU_ID is written unquoted, as a number.
    ''' </summary>
    Public Sub BANKA_KARTI_TOPLAM_CEKILEN_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, TUTAR As String, ARTI As Boolean)
        If ARTI = True Then
            Dim DATA As String
            DATA = "UPDATE KASABANKA SET " &
                      "TOPLAM_CEKILEN=TOPLAM_CEKILEN+'" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "' " &
                      "WHERE " & SORGUKOLON & " " &
                      "= " & SORGU_ID
            SQL_DATABASE_SELECT_EXECUTER(DATA, False)
        Else
            Dim DATA As String
            DATA = "UPDATE KASABANKA SET " &
                      "TOPLAM_CEKILEN=TOPLAM_CEKILEN-'" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "' " &
                      "WHERE " & SORGUKOLON & " " &
                      "= " & SORGU_ID
            SQL_DATABASE_SELECT_EXECUTER(DATA, False)
        End If
    End Sub
    ''' <summary>
    ''' Works like the method above, but on TOPLAM_YATIRILAN; ARTI again picks + or -.
    ''' </summary>
    Public Sub BANKA_KARTI_TOPLAM_YATIRILAN_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String, TUTAR As String, ARTI As Boolean)
        If ARTI = True Then
            Dim DATA As String
            DATA = "UPDATE KASABANKA SET " &
                       "TOPLAM_YATIRILAN=TOPLAM_YATIRILAN+'" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "' " &
                      "WHERE " & SORGUKOLON & " " &
                      "= " & SORGU_ID
            SQL_DATABASE_SELECT_EXECUTER(DATA, False)
        Else
            Dim DATA As String
            DATA = "UPDATE KASABANKA SET " &
                       "TOPLAM_YATIRILAN=TOPLAM_YATIRILAN-'" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "" & CL_SQL_HELPER.SAYI_DUZELT(TUTAR) & "' " &
                      "WHERE " & SORGUKOLON & " " &
                      "= " & SORGU_ID
            SQL_DATABASE_SELECT_EXECUTER(DATA, False)
        End If
    End Sub
    ''' <summary>
    ''' Deletes only the KASABANKA rows that meet both conditions: ID equals
    ''' ElleFen.SelectionLoader.dml, and SORGUKOLON equals SORGU_ID. Both values are quoted as text,
    ''' and SORGUKOLON is placed in the statement as is.
    ''' </summary>
    Public Sub BANKA_KARTI_SIL(SORGU_ID As Long, SORGUKOLON As String)
        Dim DATA As String

        DATA = "DELETE FROM KASABANKA WHERE " &
                   "ID='" & ElleFen.SelectionLoader.dml & "' AND " &
                   SORGUKOLON & " " &
                   "='" & SORGU_ID & "'"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub
    ''' <summary>
    ''' Despite its name, this removes rows from KASABANKA_HAREKET, not KASABANKA, using the same
    ''' statement as BANKA_HAREKET_DEVIRDEN_SIL. CONTAINING is Firebird's case-insensitive substring
    ''' test. Any row whose ASIL_TARIH text includes DEVREDILECEK_YIL anywhere is deleted, not only
    ''' rows where it appears at the start.
    ''' </summary>
    Public Sub BANKA_KARTI_DEVIRDEN_SIL(DEVREDILECEK_YIL As String)
        SQL_DATABASE_SELECT_EXECUTER("DELETE FROM KASABANKA_HAREKET WHERE " &
                   "ASIL_TARIH CONTAINING '" & SQL_METIN(DEVREDILECEK_YIL) & "' ", False)
    End Sub
    ''' <summary>
    ''' Works like BANKA_KARTI_SIL but on KASABANKA_HAREKET. Here SORGU_ID is a String and is
    ''' escaped with SQL_METIN, while SORGUKOLON is still inserted as is.
    ''' </summary>
    Public Sub BANKA_HAREKET_SIL(SORGU_ID As String, SORGUKOLON As String)
        Dim DATA As String

        DATA = "DELETE FROM KASABANKA_HAREKET WHERE " &
                   "ID='" & ElleFen.SelectionLoader.dml & "' AND " &
                   SORGUKOLON & " " &
                   "='" & SQL_METIN(SORGU_ID) & "'"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub
    ''' <summary>
    ''' Matches with CONTAINING, so a short argument can match many more rows than intended. Check
    ''' the text before passing it in.
    ''' </summary>
    Public Sub BANKA_HAREKET_DEVIRDEN_SIL(DEVREDILECEK_YIL As String)
        SQL_DATABASE_SELECT_EXECUTER("DELETE FROM KASABANKA_HAREKET WHERE " &
                   "ASIL_TARIH CONTAINING '" & SQL_METIN(DEVREDILECEK_YIL) & "' ", False)
    End Sub
    ''' <summary>
    ''' Inserts a bank card into KASABANKA. Text is escaped with SQL_METIN. DURUMU becomes 1 or 0
    ''' through Convert.ToInt32; CInt would give -1 for True. The remaining values come from
    ''' ElleFen.SelectionLoader and from the current time.
    ''' </summary>
    Public Sub BANKA_KARTI_EKLE(KODU As String,
                                    BANKA_ADI As String,
                                    HESAP_ADI As String,
                                    HESAP_NO As String,
                                    IBAN_NO As String,
                                    HESAP_TURU As String,
                                    SUBE As String,
                                    TELEFON As String,
                                    ADRES As String,
                                    BANKA_NOT As String,
                                    DURUMU As Boolean)

        Dim DATA As String

        DATA = "INSERT INTO KASABANKA " &
                  "(KODU," &
                  "BANKA_ADI," &
                  "HESAP_ADI," &
                  "HESAP_NO," &
                  "IBAN_NO," &
                  "HESAP_TURU," &
                  "SUBE," &
                  "TELEFON," &
                  "ADRES," &
                  "BANKA_NOT," &
                  "KULLANIMDA," &
                  "SUBENO," &
                  "KULLANICI_ADI,ID," &
                  "ASIL_TARIH" &
                  ")VALUES('" &
                   SQL_METIN(KODU) & "','" &
                   SQL_METIN(BANKA_ADI) & "','" &
                   SQL_METIN(HESAP_ADI) & "','" &
                   SQL_METIN(HESAP_NO) & "','" &
                   SQL_METIN(IBAN_NO) & "','" &
                   SQL_METIN(HESAP_TURU) & "','" &
                   SQL_METIN(SUBE) & "','" &
                   SQL_METIN(TELEFON) & "','" &
                   SQL_METIN(ADRES) & "','" &
                   ElleFen.SelectionLoader.dms & "','" &
                   SQL_METIN(BANKA_NOT) & "','" &
                   Convert.ToInt32(DURUMU) & "','" &
                   ElleFen.SelectionLoader.idCount & "','" &
                   CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" &
                   CType(SQL_DATE_FULL(Now), String) & "','" &
                   ElleFen.SelectionLoader.nextİd & "','" &
                   Convert.ToInt32(ElleFen.SelectionLoader.dob) & "','" &
                   ElleFen.SelectionLoader.dml & "')"
        SQL_DATABASE_SELECT_EXECUTER(DATA, False)
    End Sub
    ''' <summary>
    ''' Builds an UPDATE that sets only the card fields passed with content. For a String, the
    ''' &lt;&gt; Nothing test is true only for non-empty text, because VB treats Nothing and an
    ''' empty string as equal in comparisons. An empty argument therefore leaves its column
    ''' unchanged rather than clearing it.
    ''' </summary>
    Public Sub BANKA_KARTI_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String,
                                    KODU As String,
                                    BANKA_ADI As String,
                                    HESAP_ADI As String,
                                    HESAP_NO As String,
                                    IBAN_NO As String,
                                    HESAP_TURU As String,
                                    SUBE As String,
                                    TELEFON As String,
                                    ADRES As String,
                                    BANKA_NOT As String,
                                    DURUMU As Boolean)
        Dim SetAdd As String = "UPDATE KASABANKA SET "
        If KODU <> Nothing Then
            SetAdd = SetAdd & "KODU='" & SQL_METIN(KODU) & "' ,"
        End If
        If BANKA_ADI <> Nothing Then
            SetAdd = SetAdd & "BANKA_ADI='" & SQL_METIN(BANKA_ADI) & "' ,"
        End If
        If HESAP_ADI <> Nothing Then
            SetAdd = SetAdd & "HESAP_ADI='" & SQL_METIN(HESAP_ADI) & "' ,"
        End If
        If HESAP_NO <> Nothing Then
            SetAdd = SetAdd & "HESAP_NO='" & SQL_METIN(HESAP_NO) & "' ,"
        End If
        If IBAN_NO <> Nothing Then
            SetAdd = SetAdd & "IBAN_NO='" & SQL_METIN(IBAN_NO) & "' ,"
        End If
        If HESAP_TURU <> Nothing Then
            SetAdd = SetAdd & "HESAP_TURU='" & SQL_METIN(HESAP_TURU) & "' ,"
        End If
        If SUBE <> Nothing Then
            SetAdd = SetAdd & "SUBE='" & SQL_METIN(SUBE) & "' ,"
        End If
        If TELEFON <> Nothing Then
            SetAdd = SetAdd & "TELEFON='" & SQL_METIN(TELEFON) & "' ,"
        End If
        If ADRES <> Nothing Then
            SetAdd = SetAdd & "ADRES='" & SQL_METIN(ADRES) & "' ,"
        End If
        If BANKA_NOT <> Nothing Then
            SetAdd = SetAdd & "BANKA_NOT='" & SQL_METIN(BANKA_NOT) & "' ,"
        End If
        ' These assignments run on every call, whatever else is passed. DURUMU has no skip test,
        ' so KULLANIMDA is always rewritten as 1 or 0.
        SetAdd = SetAdd & "KULLANIMDA='" & Convert.ToInt32(DURUMU) & "' ,"
        SetAdd = SetAdd & "KULLANICI_ADI='" & ElleFen.SelectionLoader.idCount & "' ,"
        SetAdd = SetAdd & "ID='" & ElleFen.SelectionLoader.nextİd & "' ,"
        SetAdd = SetAdd & ""
        SetAdd = SetAdd & "" & CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" & CType(SQL_DATE_FULL(Now), String) & "' ,"
        SetAdd = SetAdd & "SUBENO='" & ElleFen.SelectionLoader.dms & "' ,"
        ' Filters on two conditions: ID equals ElleFen.SelectionLoader.dml, and SORGUKOLON equals
        ' SORGU_ID quoted as text. SORGUKOLON is not escaped, so callers must pass a column name.
        SetAdd = SetAdd & "WHERE ID='" & ElleFen.SelectionLoader.dml & "' "
        SetAdd = SetAdd & "AND " & SORGUKOLON & " " &
                  "='" & SORGU_ID & "'"
        SQL_DATABASE_SELECT_EXECUTER(SetAdd, False)
    End Sub
    ''' <summary>
    ''' Updates an incoming movement using optional arguments; any argument left at Nothing is
    ''' skipped. Amounts go through SAYI_DUZELT, and text goes through SQL_METIN.
    ''' </summary>
    Public Sub BANKA_HAREKET_GIRIS_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String,
                                    Optional TARIH As String = Nothing,
                                    Optional ISLEMNO As String = Nothing,
                                    Optional ISLEM_TURU As String = Nothing,
                                    Optional ACILAMA As String = Nothing,
                                    Optional GIREN As String = Nothing,
                                    Optional BANKA_ID As Long = Nothing,
                                    Optional BANKA_KODU As String = Nothing,
                                    Optional BANKA_ADI As String = Nothing)

        Dim SetAdd As String = "UPDATE KASABANKA_HAREKET SET "

        ' A String test passes only for non-empty text, so an empty TARIH leaves the stored value
        ' as it was.
        If TARIH <> Nothing Then
            SetAdd = SetAdd & "TARIH='" & SQL_METIN(TARIH) & "' ,"
        End If
        If ISLEMNO <> Nothing Then
            SetAdd = SetAdd & "ISLEMNO='" & SQL_METIN(ISLEMNO) & "' ,"
        End If
        If ISLEM_TURU <> Nothing Then
            SetAdd = SetAdd & "ISLEM_TURU='" & SQL_METIN(ISLEM_TURU) & "' ,"
        End If
        If ACILAMA <> Nothing Then
            SetAdd = SetAdd & "ACILAMA='" & SQL_METIN(ACILAMA) & "' ,"
        End If
        If GIREN <> Nothing Then
            SetAdd = SetAdd & "GIREN='" & CL_SQL_HELPER.SAYI_DUZELT(GIREN) & "' ,"
        End If
        ' BANKA_ID is a Long, and Nothing for a Long is 0, so this is a non-zero test. A BANKA_ID
        ' of 15 is written, but 0 can never be written through this method.
        If BANKA_ID <> Nothing Then
            SetAdd = SetAdd & "BANKA_ID='" & BANKA_ID & "' ,"
        End If
        If BANKA_KODU <> Nothing Then
            SetAdd = SetAdd & "BANKA_KODU='" & SQL_METIN(BANKA_KODU) & "' ,"
        End If
        If BANKA_ADI <> Nothing Then
            SetAdd = SetAdd & "BANKA_ADI='" & SQL_METIN(BANKA_ADI) & "' ,"
        End If
        ' The user, ID, timestamp and SUBENO assignments below are added on every call, even when
        ' every optional argument is Nothing.
        SetAdd = SetAdd & "KULLANICI_ADI='" & ElleFen.SelectionLoader.idCount & "' ,"
        SetAdd = SetAdd & "ID='" & ElleFen.SelectionLoader.nextİd & "' ,"
        SetAdd = SetAdd & ""
        SetAdd = SetAdd & "" & CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" & CType(SQL_DATE_FULL(Now), String) & "' ,"
        SetAdd = SetAdd & "SUBENO='" & ElleFen.SelectionLoader.dms & "' ,"
        ' The row filter is the same two-part condition as in BANKA_KARTI_GUNCELLE, with
        ' SORGUKOLON inserted unescaped.
        SetAdd = SetAdd & "WHERE ID='" & ElleFen.SelectionLoader.dml & "' "
        SetAdd = SetAdd & "AND " & SORGUKOLON & " " &
                  "='" & SORGU_ID & "'"
        SQL_DATABASE_SELECT_EXECUTER(SetAdd, False)
    End Sub
    ''' <summary>
    ''' Outgoing version of the method above; it differs only in writing CIKAN instead of GIREN.
    ''' </summary>
    Public Sub BANKA_HAREKET_CIKIS_GUNCELLE(SORGU_ID As Long, SORGUKOLON As String,
                                    Optional TARIH As String = Nothing,
                                    Optional ISLEMNO As String = Nothing,
                                    Optional ISLEM_TURU As String = Nothing,
                                    Optional ACILAMA As String = Nothing,
                                    Optional CIKAN As String = Nothing,
                                    Optional BANKA_ID As Long = Nothing,
                                    Optional BANKA_KODU As String = Nothing,
                                    Optional BANKA_ADI As String = Nothing)

        Dim SetAdd As String = "UPDATE KASABANKA_HAREKET SET "

        If TARIH <> Nothing Then
            SetAdd = SetAdd & "TARIH='" & SQL_METIN(TARIH) & "' ,"
        End If
        If ISLEMNO <> Nothing Then
            SetAdd = SetAdd & "ISLEMNO='" & SQL_METIN(ISLEMNO) & "' ,"
        End If
        If ISLEM_TURU <> Nothing Then
            SetAdd = SetAdd & "ISLEM_TURU='" & SQL_METIN(ISLEM_TURU) & "' ,"
        End If
        If ACILAMA <> Nothing Then
            SetAdd = SetAdd & "ACILAMA='" & SQL_METIN(ACILAMA) & "' ,"
        End If
        If CIKAN <> Nothing Then
            SetAdd = SetAdd & "CIKAN='" & CL_SQL_HELPER.SAYI_DUZELT(CIKAN) & "' ,"
        End If
        ' The same Long rule applies here: 0 counts as Nothing and is skipped, so only a non-zero
        ' BANKA_ID is written.
        If BANKA_ID <> Nothing Then
            SetAdd = SetAdd & "BANKA_ID='" & BANKA_ID & "' ,"
        End If
        If BANKA_KODU <> Nothing Then
            SetAdd = SetAdd & "BANKA_KODU='" & SQL_METIN(BANKA_KODU) & "' ,"
        End If
        If BANKA_ADI <> Nothing Then
            SetAdd = SetAdd & "BANKA_ADI='" & SQL_METIN(BANKA_ADI) & "' ,"
        End If
        ' These trailing assignments are added unconditionally, as in the incoming version.
        SetAdd = SetAdd & "KULLANICI_ADI='" & ElleFen.SelectionLoader.idCount & "' ,"
        SetAdd = SetAdd & "ID='" & ElleFen.SelectionLoader.nextİd & "' ,"
        SetAdd = SetAdd & ""
        SetAdd = SetAdd & "" & CType(SQL_DATE_NORMAL_WITHOUTMINUTE(Now), String) & "','" & CType(SQL_DATE_FULL(Now), String) & "' ,"
        SetAdd = SetAdd & "SUBENO='" & ElleFen.SelectionLoader.dms & "' ,"
        SetAdd = SetAdd & "WHERE ID='" & ElleFen.SelectionLoader.dml & "' "
        SetAdd = SetAdd & "AND " & SORGUKOLON & " " &
                  "='" & SORGU_ID & "'"
        SQL_DATABASE_SELECT_EXECUTER(SetAdd, False)
    End Sub
End Class
End Namespace
