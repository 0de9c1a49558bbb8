Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
Public Class Class_SQL_Kasa
    ''' <summary>
    ''' Built once per instance from SelectionLoader.userDataToken and shared by every method here.
    ''' SQL_DATABASE_SOURCE_X opens and closes it around each query, and KASA_KARTI_DEVIRDEN_SIL
    ''' passes it to PARAMETRELI_KOMUT.
    ''' </summary>
    Public SQL_CONNECTX As New FbConnection(SelectionLoader.userDataToken)
    ''' <summary>
    ''' CMD, DA and DT are replaced on each SQL_DATABASE_SOURCE_X call, so they only describe the
    ''' latest query. KASA_ID_URET and KASA_KODU_URET read DT right after making that call.
    ''' </summary>
    Private CMD As FbCommand
    Private DA As New FbDataAdapter
    Private DT As New DataSet
    ''' <summary>
    ''' SAYI_DUZELT of CX wraps every amount written below, and KASA_KODU_URET uses its
    ''' SIRALI_KOD_NUMARA_URET.
    ''' </summary>
    Private CX As New Class1


    ''' <summary>
    ''' Runs CMD_SOURCE as a query and leaves the result in DT as a new DataSet. Both callers index
    ''' Tables(0), so the text must produce at least one result set.
    ''' </summary>
    Public Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)
        ' Closing first lets Open start from a closed state even if the connection was left open.
        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        SQL_CONNECTX.Open()
        ' Open sits outside the Try, so if it throws, Finally is not entered and DT keeps its
        ' previous DataSet.
        Try
            CMD = New FbCommand(CMD_SOURCE, SQL_CONNECTX)
            ' DT is replaced before Fill, so if Fill throws, the previous result is already gone.
            DT = New DataSet
            DA = New FbDataAdapter(CMD)
            DA.Fill(DT)
        Finally
            ' The connection is closed whether Fill succeeds or throws; the filled DataSet stays
            ' readable after the close.
            SQL_CONNECTX.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' literal, e.g. 12'A becomes
    ''' 12''A. Nothing comes back as Nothing, which String.Concat and &amp; then treat as empty,
    ''' giving ''.
    ''' </summary>
    Private Shared Function SQL_METIN(ByVal DEGER As String) As String
        If DEGER Is Nothing Then Return DEGER
        Return DEGER.Replace("'", "''")
    End Function


    ''' <summary>
    ''' Each read runs the query again and returns one more than the first cell of the first row, or
    ''' 1 when no row comes back; e.g. 41 gives 42. Item(0) is an Object, so the addition is
    ''' late-bound and the cell must convert to a number.
    ''' </summary>
    Public ReadOnly Property KASA_ID_URET As Long
        Get
            SQL_DATABASE_SOURCE_X("DATABASE_SELECTS.vb")
            If DT.Tables(0).Rows.Count = 0 Then
                Return 1
            Else
                Return DT.Tables(0).Rows(0).Item(0) + 1
            End If

        End Get
    End Property

    ''' <summary>
    ''' Each read runs its query and passes CX.SIRALI_KOD_NUMARA_URET a seed plus 1: the text "14"
    ''' when no row comes back, otherwise the first cell of the first row as a string.
    ''' </summary>
    Public ReadOnly Property KASA_KODU_URET As String
        Get
            SQL_DATABASE_SOURCE_X("Class1.vb")
            If DT.Tables(0).Rows.Count = 0 Then
                Return CX.SIRALI_KOD_NUMARA_URET(CStr(14), 1)
            Else
                Return CX.SIRALI_KOD_NUMARA_URET(CStr(DT.Tables(0).Rows(0).Item(0)), 1)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Builds one INSERT into KASA_HAREKET from 33 pieces: separator pieces alternate with values,
    ''' which must stay in the order of the 15 names in the column list. Pieces 27 to 29 together
    ''' form KAYIT_TARIHI. Every value, numbers included, is written as a quoted literal, and both
    ''' GIREN and CIKAN come from the caller.
    ''' </summary>
    Public Sub KASA_HAREKET___DEVIR_EKLE(ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIREN As String, ByVal CIKAN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)

        Dim cmd(32) As String

        cmd(0) = "INSERT INTO KASA_HAREKET(TARIH,ISLEM_NO,ISLEM_TURU,ACIKLAMA,GIREN,CIKAN,KASA_ID,KASA_KODU,KASA_ADI,SUBE_KODU,ISLETME_KODU,KULLANICI,YIL,KAYIT_TARIHI,ID)VALUES('"
        cmd(1) = SQL_METIN(TARIH)
        cmd(2) = "','"
        cmd(3) = SQL_METIN(ISLEM_NO)
        cmd(4) = "','"
        cmd(5) = SQL_METIN(ISLEM_TURU)
        cmd(6) = "','"
        cmd(7) = SQL_METIN(ACIKLAMA)
        cmd(8) = "','"
        cmd(9) = CX.SAYI_DUZELT(GIREN)
        cmd(10) = "','"
        cmd(11) = CX.SAYI_DUZELT(CIKAN)
        cmd(12) = "','"
        cmd(13) = CStr(KASA_ID)
        cmd(14) = "','"
        cmd(15) = SQL_METIN(KASA_KODU)
        cmd(16) = "','"
        cmd(17) = SQL_METIN(KASA_ADI)
        cmd(18) = "','"
        ' SUBE_KODU, ISLETME_KODU, KULLANICI and YIL take dms, dml, idCount and dob in that order,
        ' matched by position alone.
        cmd(19) = SelectionLoader.dms
        cmd(20) = "','"
        cmd(21) = SelectionLoader.dml
        cmd(22) = "','"
        cmd(23) = SelectionLoader.idCount
        cmd(24) = "','"
        ' Convert.ToInt32 throws if dob cannot be converted, and this happens before any SQL is
        ' built.
        cmd(25) = CStr(Convert.ToInt32(SelectionLoader.dob))
        cmd(26) = "','"
        ' The date and long time are formatted by the current culture and joined by a space, so
        ' the literal's shape follows the machine's regional settings and must be one the database
        ' can parse.
        cmd(27) = CStr(Now.Date)
        cmd(28) = " "
        cmd(29) = Now.ToLongTimeString
        cmd(30) = "','"
        ' ID is filled from SelectionLoader.nextİd, the same value the delete and update methods
        ' below filter on or write.
        cmd(31) = SelectionLoader.nextİd
        cmd(32) = "')"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
    End Sub

    ''' <summary>
    ''' Same INSERT as KASA_HAREKET___DEVIR_EKLE, but the separator at index 10 carries a literal 0
    ''' for CIKAN. An incoming entry therefore stores only GIREN, and later indexes sit two lower in
    ''' a 31-piece array.
    ''' </summary>
    Public Sub KASA_HAREKET_KAYIT_GIRIS_EKLE(ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIREN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)

        Dim cmd(30) As String

        cmd(0) = "INSERT INTO KASA_HAREKET(TARIH,ISLEM_NO,ISLEM_TURU,ACIKLAMA,GIREN,CIKAN,KASA_ID,KASA_KODU,KASA_ADI,SUBE_KODU,ISLETME_KODU,KULLANICI,YIL,KAYIT_TARIHI,ID)VALUES('"
        cmd(1) = SQL_METIN(TARIH)
        cmd(2) = "','"
        cmd(3) = SQL_METIN(ISLEM_NO)
        cmd(4) = "','"
        cmd(5) = SQL_METIN(ISLEM_TURU)
        cmd(6) = "','"
        cmd(7) = SQL_METIN(ACIKLAMA)
        cmd(8) = "','"
        cmd(9) = CX.SAYI_DUZELT(GIREN)
        cmd(10) = "','0','"
        cmd(11) = CStr(KASA_ID)
        cmd(12) = "','"
        cmd(13) = SQL_METIN(KASA_KODU)
        cmd(14) = "','"
        cmd(15) = SQL_METIN(KASA_ADI)
        cmd(16) = "','"
        cmd(17) = SelectionLoader.dms
        cmd(18) = "','"
        cmd(19) = SelectionLoader.dml
        cmd(20) = "','"
        cmd(21) = SelectionLoader.idCount
        cmd(22) = "','"
        cmd(23) = CStr(Convert.ToInt32(SelectionLoader.dob))
        cmd(24) = "','"
        cmd(25) = CStr(Now.Date)
        cmd(26) = " "
        cmd(27) = Now.ToLongTimeString
        cmd(28) = "','"
        cmd(29) = SelectionLoader.nextİd
        cmd(30) = "')"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
    End Sub

    ''' <summary>
    ''' Mirror of the incoming insert: the separator at index 8 stores GIREN as '0' and the caller's
    ''' amount goes to CIKAN.
    ''' </summary>
    Public Sub KASA_HAREKET_KAYIT_CIKIS_EKLE(ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal CIKAN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)

        Dim cmd(30) As String

        cmd(0) = "INSERT INTO KASA_HAREKET(TARIH,ISLEM_NO,ISLEM_TURU,ACIKLAMA,GIREN,CIKAN,KASA_ID,KASA_KODU,KASA_ADI,SUBE_KODU,ISLETME_KODU,KULLANICI,YIL,KAYIT_TARIHI,ID)VALUES('"
        cmd(1) = SQL_METIN(TARIH)
        cmd(2) = "','"
        cmd(3) = SQL_METIN(ISLEM_NO)
        cmd(4) = "','"
        cmd(5) = SQL_METIN(ISLEM_TURU)
        cmd(6) = "','"
        cmd(7) = SQL_METIN(ACIKLAMA)
        cmd(8) = "','0','"
        cmd(9) = CX.SAYI_DUZELT(CIKAN)
        cmd(10) = "','"
        cmd(11) = CStr(KASA_ID)
        cmd(12) = "','"
        cmd(13) = SQL_METIN(KASA_KODU)
        cmd(14) = "','"
        cmd(15) = SQL_METIN(KASA_ADI)
        cmd(16) = "','"
        cmd(17) = SelectionLoader.dms
        cmd(18) = "','"
        cmd(19) = SelectionLoader.dml
        cmd(20) = "','"
        cmd(21) = SelectionLoader.idCount
        cmd(22) = "','"
        cmd(23) = CStr(Convert.ToInt32(SelectionLoader.dob))
        cmd(24) = "','"
        cmd(25) = CStr(Now.Date)
        cmd(26) = " "
        cmd(27) = Now.ToLongTimeString
        cmd(28) = "','"
        cmd(29) = SelectionLoader.nextİd
        cmd(30) = "')"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
    End Sub

    ''' <summary>
    ''' Moves GIREN and BAKIYE together by TUTAR: True adds to both, False subtracts from both, so a
    ''' True call and a False call with the same amount cancel. E.g. GIREN 100, BAKIYE 40, TUTAR 25
    ''' and True give 125 and 65. Unfilled array slots stay Nothing and add nothing to the text.
    ''' </summary>
    Public Sub KASA_KARTI_GIREN_BAKIYE_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
        Select Case ARTI
            Case True
                If ARTI = False Then Exit Sub
                Dim cmd(12) As String

                cmd(0) = "UPDATE KASA SET GIREN = GIREN + "
                ' The amount goes bare into arithmetic, not quoted, so it must be a numeric
                ' literal the database accepts.
                cmd(1) = CX.SAYI_DUZELT(TUTAR)
                cmd(2) = ",BAKIYE = BAKIYE + "
                cmd(3) = CX.SAYI_DUZELT(TUTAR)
                cmd(4) = " WHERE "
                ' SORGUKOLON is inserted unquoted and unescaped, so it must be an actual column
                ' name of KASA. SORGU_ID follows as a bare number.
                cmd(5) = SORGUKOLON
                cmd(6) = " = "
                cmd(7) = CStr(SORGU_ID)
                SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
            Case False
                Dim cmd(12) As String
                cmd(0) = "UPDATE KASA SET GIREN = GIREN - "
                cmd(1) = CX.SAYI_DUZELT(TUTAR)
                cmd(2) = ",BAKIYE = BAKIYE - "
                cmd(3) = CX.SAYI_DUZELT(TUTAR)
                cmd(4) = " WHERE "
                cmd(5) = SORGUKOLON
                cmd(6) = " = "
                cmd(7) = CStr(SORGU_ID)
                SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
        End Select
    End Sub

    ''' <summary>
    ''' True raises CIKAN and lowers BAKIYE by TUTAR; False does the reverse. E.g. CIKAN 30, BAKIYE
    ''' 70, TUTAR 10 and True give 40 and 60, and a later False with 10 restores 30 and 70.
    ''' </summary>
    Public Sub KASA_KARTI_CIKAN_BAKIYE_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
        Select Case ARTI

            Case True
                If ARTI = False Then Exit Sub
                Dim cmd(12) As String


                cmd(0) = "UPDATE KASA SET CIKAN = CIKAN + "
                cmd(1) = CX.SAYI_DUZELT(TUTAR)
                cmd(2) = ",BAKIYE = BAKIYE - "
                cmd(3) = CX.SAYI_DUZELT(TUTAR)
                cmd(4) = " WHERE "
                cmd(5) = SORGUKOLON
                cmd(6) = " = "
                cmd(7) = CStr(SORGU_ID)

                SQL_KOMUT_CALISTIR(String.Concat(cmd), True)

            Case False
                Dim cmd(12) As String


                cmd(0) = "UPDATE KASA SET CIKAN = CIKAN - "
                cmd(1) = CX.SAYI_DUZELT(TUTAR)
                cmd(2) = ",BAKIYE = BAKIYE + "
                cmd(3) = CX.SAYI_DUZELT(TUTAR)
                cmd(4) = " WHERE "
                cmd(5) = SORGUKOLON
                cmd(6) = " = "
                cmd(7) = CStr(SORGU_ID)
                SQL_KOMUT_CALISTIR(String.Concat(cmd), True)

        End Select

    End Sub

    ''' <summary>
    ''' Deletes a KASA row only when ID equals SelectionLoader.nextİd and SORGUKOLON equals
    ''' SORGU_ID, so rows with another ID value are left in place.
    ''' </summary>
    Public Sub KASA_KARTI_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim cmd(9) As String

        cmd(0) = "DELETE FROM KASA WHERE ID='"
        cmd(1) = SelectionLoader.nextİd
        cmd(2) = "' AND "
        cmd(3) = SORGUKOLON
        cmd(4) = " = "
        cmd(5) = CStr(SORGU_ID)
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)

    End Sub

    Public Sub KASA_KARTI_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        PARAMETRELI_KOMUT(SQL_CONNECTX, "DELETE FROM KASA WHERE ID = @P0 AND YIL = '" & SQL_METIN(DEVREDILECEK_YIL) & "'", SelectionLoader.nextİd)

    End Sub

    ''' <summary>
    ''' Same double filter as KASA_KARTI_SIL but on KASA_HAREKET; here SORGU_ID is a string, so it
    ''' is escaped and quoted.
    ''' </summary>
    Public Sub KASA_HAREKET_SIL(ByVal SORGU_ID As String, ByVal SORGUKOLON As String)
        Dim cmd(11) As String

        cmd(0) = "DELETE FROM KASA_HAREKET WHERE ID='"
        cmd(1) = SelectionLoader.nextİd
        cmd(2) = "' AND "
        cmd(3) = SORGUKOLON
        cmd(4) = " = '"
        cmd(5) = SQL_METIN(SORGU_ID)
        cmd(6) = "'"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
    End Sub

    ''' <summary>
    ''' Clears every movement of the given year for the current nextİd. It is the KASA_HAREKET
    ''' counterpart of KASA_KARTI_DEVIRDEN_SIL.
    ''' </summary>
    Public Sub KASA_HAREKET_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        Dim cmd(11) As String

        cmd(0) = "DELETE FROM KASA_HAREKET WHERE ID='"
        cmd(1) = SelectionLoader.nextİd
        cmd(2) = "' AND YIL = '"
        cmd(3) = SQL_METIN(DEVREDILECEK_YIL)
        cmd(4) = "'"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)
    End Sub

    ''' <summary>
    ''' Inserts a KASA row. DURUMU becomes '1' for True and '0' for False through Convert.ToInt32.
    ''' KAYIT_TARIHI comes before the SelectionLoader values here, following this table's column
    ''' list.
    ''' </summary>
    Public Sub KASA_KARTI_EKLE(ByVal KODU As String, ByVal KASA_ADI As String, ByVal DURUMU As Boolean)
        Dim cmd(23) As String

        cmd(0) = "INSERT INTO KASA(KODU,KASA_ADI,DURUMU,KAYIT_TARIHI,SUBE_KODU,ISLETME_KODU,KULLANICI,YIL,ID)VALUES('"
        cmd(1) = SQL_METIN(KODU)
        cmd(2) = "','"
        cmd(3) = SQL_METIN(KASA_ADI)
        cmd(4) = "','"
        cmd(5) = CStr(Convert.ToInt32(DURUMU))
        cmd(6) = "','"
        cmd(7) = CStr(Now.Date)
        cmd(8) = " "
        cmd(9) = Now.ToLongTimeString
        cmd(10) = "','"
        cmd(11) = SelectionLoader.dms
        cmd(12) = "','"
        cmd(13) = SelectionLoader.dml
        cmd(14) = "','"
        cmd(15) = SelectionLoader.idCount
        cmd(16) = "','"
        cmd(17) = CStr(Convert.ToInt32(SelectionLoader.dob))
        cmd(18) = "','"
        cmd(19) = SelectionLoader.nextİd
        cmd(20) = "')"
        SQL_KOMUT_CALISTIR(String.Concat(cmd), True)


    End Sub

    ''' <summary>
    ''' Builds the SET list step by step. Each optional clause ends in a comma, and the fixed
    ''' clauses that always follow end with ID and no comma, so the list is valid whichever optional
    ''' parts appear. DURUMU is always written, so omitting it sets 1. Every call also rewrites YIL,
    ''' ISLETME_KODU, KAYIT_TARIHI, KULLANICI and ID.
    ''' </summary>
    Public Sub KASA_KARTI_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal KODU As String = Nothing, Optional ByVal ADI As String = Nothing, Optional ByVal DURUMU As Boolean = True)
        Dim cmd As String = "UPDATE KASA SET "
        ' VB string comparison treats Nothing as "", so an omitted KODU and an empty one both skip
        ' the clause. KODU cannot be set to an empty value here.
        If KODU <> Nothing Then
            cmd = cmd & "KODU = '" & SQL_METIN(KODU) & "',"
        End If
        If ADI <> Nothing Then
            cmd = cmd & "KASA_ADI = '" & SQL_METIN(ADI) & "',"
        End If
        cmd = cmd & "DURUMU = '" & CStr(Convert.ToInt32(DURUMU)) & "',"
        cmd = cmd & " YIL = '" & SelectionLoader.dml & "',"
        cmd = cmd & " ISLETME_KODU = '" & SelectionLoader.idCount & "',"
        cmd = cmd & " KAYIT_TARIHI"
        cmd = cmd & " = '" & CStr(Now.Date) & " " & Now.ToLongTimeString & "',"
        cmd = cmd & " KULLANICI = '" & SelectionLoader.dms & "',"
        cmd = cmd & " ID = '" & SelectionLoader.nextİd & "'"

        ' Unlike the balance updates, SORGU_ID is quoted here. SORGUKOLON is still inserted as a
        ' raw column name.
        cmd = cmd & " WHERE " & SORGUKOLON & " = '" & CStr(SORGU_ID) & "'"

        SQL_KOMUT_CALISTIR(cmd, True)
    End Sub

    ''' <summary>
    ''' Same build-up as KASA_KARTI_GUNCELLE but on KASA_HAREKET, touching GIREN and never CIKAN.
    ''' Omitted or empty texts are skipped, and KASA_ID is skipped when 0, so these columns cannot
    ''' be cleared or set to 0 here. E.g. passing only ACIKLAMA changes it plus the fixed tail.
    ''' </summary>
    Public Sub KASA_HAREKET_GIRIS_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal TARIH As String = Nothing, Optional ByVal ISLEMNO As String = Nothing, Optional ByVal ISLEM_TURU As String = Nothing, Optional ByVal ACIKLAMA As String = Nothing, Optional ByVal GIREN As String = Nothing, Optional ByVal KASA_ID As Long = 0, Optional ByVal KASA_KODU As String = Nothing, Optional ByVal KASA_ADI As String = Nothing)
        Dim cmd As String = "UPDATE KASA_HAREKET SET "
        If TARIH <> Nothing Then
            cmd = cmd & "TARIH = '" & SQL_METIN(TARIH) & "',"
        End If
        If ISLEMNO <> Nothing Then
            cmd = cmd & "ISLEM_NO = '" & SQL_METIN(ISLEMNO) & "',"
        End If
        If ISLEM_TURU <> Nothing Then
            cmd = cmd & "ISLEM_TURU = '" & SQL_METIN(ISLEM_TURU) & "',"
        End If
        If ACIKLAMA <> Nothing Then
            cmd = cmd & "ACIKLAMA = '" & SQL_METIN(ACIKLAMA) & "',"
        End If
        If GIREN <> Nothing Then
            cmd = cmd & "GIREN = '" & CX.SAYI_DUZELT(GIREN) & "',"
        End If
        If KASA_ID <> 0 Then
            cmd = cmd & "KASA_ID = '" & CStr(KASA_ID) & "',"
        End If
        If KASA_KODU <> Nothing Then
            cmd = cmd & "KASA_KODU = '" & SQL_METIN(KASA_KODU) & "',"
        End If
        If KASA_ADI <> Nothing Then
            cmd = cmd & "KASA_ADI = '" & SQL_METIN(KASA_ADI) & "',"
        End If
        cmd = cmd & " YIL = '" & SelectionLoader.dml & "',"
        cmd = cmd & " ISLETME_KODU = '" & SelectionLoader.idCount & "',"
        cmd = cmd & " KAYIT_TARIHI"
        cmd = cmd & " = '" & CStr(Now.Date) & " " & Now.ToLongTimeString & "',"
        cmd = cmd & " KULLANICI = '" & SelectionLoader.dms & "',"
        cmd = cmd & " ID = '" & SelectionLoader.nextİd & "'"

        cmd = cmd & " WHERE " & SORGUKOLON & " = '" & CStr(SORGU_ID) & "'"

        SQL_KOMUT_CALISTIR(cmd, True)
    End Sub

    ''' <summary>
    ''' Twin of KASA_HAREKET_GIRIS_GUNCELLE with CIKAN in place of GIREN, so an update through it
    ''' never changes GIREN.
    ''' </summary>
    Public Sub KASA_HAREKET_CIKIS_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal TARIH As String = Nothing, Optional ByVal ISLEMNO As String = Nothing, Optional ByVal ISLEM_TURU As String = Nothing, Optional ByVal ACIKLAMA As String = Nothing, Optional ByVal CIKAN As String = Nothing, Optional ByVal KASA_ID As Long = 0, Optional ByVal KASA_KODU As String = Nothing, Optional ByVal KASA_ADI As String = Nothing)
        Dim cmd As String = "UPDATE KASA_HAREKET SET "
        If TARIH <> Nothing Then
            cmd = cmd & "TARIH = '" & SQL_METIN(TARIH) & "',"
        End If
        If ISLEMNO <> Nothing Then
            cmd = cmd & "ISLEM_NO = '" & SQL_METIN(ISLEMNO) & "',"
        End If
        If ISLEM_TURU <> Nothing Then
            cmd = cmd & "ISLEM_TURU = '" & SQL_METIN(ISLEM_TURU) & "',"
        End If
        If ACIKLAMA <> Nothing Then
            cmd = cmd & "ACIKLAMA = '" & SQL_METIN(ACIKLAMA) & "',"
        End If
        If CIKAN <> Nothing Then
            cmd = cmd & "CIKAN = '" & CX.SAYI_DUZELT(CIKAN) & "',"
        End If
        If KASA_ID <> 0 Then
            cmd = cmd & "KASA_ID = '" & CStr(KASA_ID) & "',"
        End If
        If KASA_KODU <> Nothing Then
            cmd = cmd & "KASA_KODU = '" & SQL_METIN(KASA_KODU) & "',"
        End If
        If KASA_ADI <> Nothing Then
            cmd = cmd & "KASA_ADI = '" & SQL_METIN(KASA_ADI) & "',"
        End If
        cmd = cmd & " YIL = '" & SelectionLoader.dml & "',"
        cmd = cmd & " ISLETME_KODU = '" & SelectionLoader.idCount & "',"
        cmd = cmd & " KAYIT_TARIHI"
        cmd = cmd & " = '" & CStr(Now.Date) & " " & Now.ToLongTimeString & "',"
        cmd = cmd & " KULLANICI = '" & SelectionLoader.dms & "',"
        cmd = cmd & " ID = '" & SelectionLoader.nextİd & "'"

        cmd = cmd & " WHERE " & SORGUKOLON & " = '" & CStr(SORGU_ID) & "'"

        SQL_KOMUT_CALISTIR(cmd, True)
    End Sub
End Class
End Namespace
