Imports ElleFen

Namespace TorvoRio
''' <summary>
''' Stock card and stock movement rows are written as SQL text built in code and passed to
''' SorguCalistir. Only the three ID and code properties read data back, and they do so through
''' SQL_DATABASE_SOURCE_X.
''' </summary>
Public Class Class_SQL_Stok
    ''' <summary>
    ''' A single connection is kept for the life of the instance. SQL_DATABASE_SOURCE_X opens and
    ''' closes it around each read. The write methods never touch it; they hand their SQL to
    ''' SorguCalistir instead.
    ''' </summary>
    Public SQL_CONNECTX As New FirebirdSql.Data.FirebirdClient.FbConnection(userDataToken)
    Dim CMD_X As FirebirdSql.Data.FirebirdClient.FbCommand
    Dim DA_X As New FirebirdSql.Data.FirebirdClient.FbDataAdapter
    ''' <summary>
    ''' Holds the result of the most recent SQL_DATABASE_SOURCE_X call. The properties read
    ''' Tables(0).Rows(0) from it straight after their own call, because the next call replaces it.
    ''' </summary>
    Dim DS_X As New DataSet
    ''' <summary>
    ''' This one Class1 instance supplies SQL_METIN, which wraps text values, and SAYI_DUZELT, which
    ''' wraps numeric values, in every statement built here.
    ''' </summary>
    Dim CLS As New Class1
    Dim Justnow As Long
    Dim y As Long

    ''' <summary>
    ''' Runs a query and leaves its rows in DS_X instead of returning them. A caller must therefore
    ''' read DS_X before calling this again. The command, adapter and dataset are all rebuilt on
    ''' each call, so nothing from an earlier query survives.
    ''' </summary>
    Public Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)
        ' Closing first means Open never runs on a connection that is already open, whatever state
        ' an earlier caller left it in.
        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        ' Open sits outside the Try. If it throws, the Finally below never runs, and the exception
        ' goes straight to the caller with DS_X still holding the previous result.
        SQL_CONNECTX.Open()
        Try
            CMD_X = New FirebirdSql.Data.FirebirdClient.FbCommand(CMD_SOURCE, SQL_CONNECTX)
            DS_X = New DataSet
            DA_X = New FirebirdSql.Data.FirebirdClient.FbDataAdapter(CMD_X)
            ' Fill fills a fresh DataSet. For the aggregate queries below, Tables(0) always has
            ' exactly one row, even when the table is empty.
            DA_X.Fill(DS_X)
        Finally
            ' The connection is closed whether or not Fill succeeds. The filled DataSet stays
            ' readable afterwards because it does not need the connection.
            SQL_CONNECTX.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the next stock ID as MAX(ID) + 1. For example, a largest ID of 41 gives 42.
    ''' </summary>
    Public ReadOnly Property STOK_ID_URET() As Long
        Get
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) AS ID_URET FROM TIGER3STOK")
            ' MAX over an empty table is NULL, which arrives here as DBNull. That case returns 0,
            ' not 1.
            If IsDBNull(DS_X.Tables(0).Rows(0).Item(0)) Then
                Return 0
            Else
                ' The + 1 happens here in VB on the late-bound cell value, and the result is
                ' converted to the Long return type.
                Return DS_X.Tables(0).Rows(0).Item(0) + 1
            End If
        End Get
    End Property
    ''' <summary>
    ''' Returns the current largest ID without adding 1, so it names the last stock row rather than
    ''' the next one.
    ''' </summary>
    Public ReadOnly Property STOK_ID_SON_KAYIT_AL() As Long
        Get
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) AS ID_URET FROM TIGER3STOK")
            ' The cell is turned into a string and then implicitly converted back to Long. There
            ' is no DBNull branch, so this expects TIGER3STOK to hold at least one row.
            Return DS_X.Tables(0).Rows(0).Item(0).ToString
        End Get
    End Property
    ''' <summary>
    ''' Produces the next stock code string from the next ID. Both branches pass 6 as the second
    ''' argument to CLS.SIRALI_KOD_NUMARA_URET and differ only in the first argument.
    ''' </summary>
    Public ReadOnly Property STOK_KODU_URET() As String
        Get
            ' Unlike STOK_ID_URET, the + 1 is done in SQL. A largest ID of 41 therefore comes back
            ' as 42 and is passed on as "42".
            SQL_DATABASE_SOURCE_X("SELECT MAX(ID) + 1 AS ID_URET FROM TIGER3STOK")
            ' On an empty table MAX(ID) + 1 is still NULL, so the first argument falls back to 1.
            If IsDBNull(DS_X.Tables(0).Rows(0).Item(0)) Then
                Return CStr(CLS.SIRALI_KOD_NUMARA_URET(1, 6))
            Else
                Return CStr(CLS.SIRALI_KOD_NUMARA_URET(CStr(DS_X.Tables(0).Rows(0).Item(0)), 6))
            End If
        End Get
    End Property
    ''' <summary>
    ''' Inserts one TIGER3STOKHAREKET row that carries both incoming and outgoing quantities.
    ''' Nothing is returned, and the stock card totals are not changed here. Callers use
    ''' STOK_KARTI_GIREN_MIKTAR_GUNCELLE or STOK_KARTI_CIKAN_MIKTAR_GUNCELLE for that.
    ''' </summary>
    Public Sub STOK_HAREKET___DEVIR_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIRENMIKTAR As String, ByVal CIKAN_MIKTAR As String, ByVal ALIS_FIYATI As String, ByVal ALIS_ISKONTO As String, ByVal TOPLAM_ALIS_TUTAR As String, ByVal ALIS_KDV As String, ByVal ALIS_KDV_TUTAR As String, ByVal STOK_ID As Integer, ByVal STOK_KODU As String, ByVal STOK_ADI As String, ByVal STOK_GRUP As String, Optional ByVal FIYAT_TIPI As Integer = 0, Optional ByVal IADE As Boolean = False)
        Dim bildir(48) As String
        ' The statement is assembled from the array. Odd slots hold values and even slots hold the
        ' "','" separator, so every value ends up inside single quotes, numbers included. The
        ' column list has 23 names, and the odd slots must supply them in the same order. Adding a
        ' column means adding its name here, adding a separator and value pair in the matching
        ' position, and raising the array bound by 2.
        bildir(0) = "INSERT INTO TIGER3STOKHAREKET(TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,GIRENMIKTAR,CIKANMIKTAR,ALIS_FIYATI,ALIS_ISKONTO,TOPLAM_ALIS_TUTAR,ALIS_KDV,ALIS_KDV_TUTAR,SABIT,STOK_ID,STOK_KODU,STOK_ADI,STOK_GRUP,FIYAT_TIPI,IADE,DML,SAYAC,DO_B,KAYIT_TARIHI,FIRMA_ID)VALUES('"
        bildir(1) = TARIH
        bildir(2) = "','"
        ' Free-text fields go through CLS.SQL_METIN. TARIH, ISLEM_TURU and ALIS_KDV are placed in
        ' the string exactly as passed.
        bildir(3) = CLS.SQL_METIN(ISLEMNO)
        bildir(4) = "','"
        bildir(5) = ISLEM_TURU
        bildir(6) = "','"
        bildir(7) = CLS.SQL_METIN(ACIKLAMA)
        bildir(8) = "','"
        ' Quantities, prices, discounts and totals go through CLS.SAYI_DUZELT before being quoted.
        bildir(9) = CLS.SAYI_DUZELT(GIRENMIKTAR)
        bildir(10) = "','"
        bildir(11) = CLS.SAYI_DUZELT(CIKAN_MIKTAR)
        bildir(12) = "','"
        bildir(13) = CLS.SAYI_DUZELT(ALIS_FIYATI)
        bildir(14) = "','"
        bildir(15) = CLS.SAYI_DUZELT(ALIS_ISKONTO)
        bildir(16) = "','"
        bildir(17) = CLS.SAYI_DUZELT(TOPLAM_ALIS_TUTAR)
        bildir(18) = "','"
        bildir(19) = ALIS_KDV
        bildir(20) = "','"
        bildir(21) = CLS.SAYI_DUZELT(ALIS_KDV_TUTAR)
        bildir(22) = "','"
        ' The values of dms, dml, idCount, dob and nextİd come from outside this class. They fill
        ' the SABIT, DML, SAYAC, DO_B and FIRMA_ID columns respectively.
        bildir(23) = dms
        bildir(24) = "','"
        bildir(25) = CStr(STOK_ID)
        bildir(26) = "','"
        bildir(27) = CLS.SQL_METIN(STOK_KODU)
        bildir(28) = "','"
        bildir(29) = CLS.SQL_METIN(STOK_ADI)
        bildir(30) = "','"
        bildir(31) = CLS.SQL_METIN(STOK_GRUP)
        bildir(32) = "','"
        bildir(33) = CStr(FIYAT_TIPI)
        bildir(34) = "','"
        bildir(35) = CStr(Evet_Hayir(IADE))
        bildir(36) = "','"
        bildir(37) = dml
        bildir(38) = "','"
        bildir(39) = idCount
        bildir(40) = "','"
        bildir(41) = CStr(Evet_Hayir(dob))
        bildir(42) = "','"
        ' KAYIT_TARIHI is the only value built from three slots: TarihFormat of the short date,
        ' then a space, then the long time. All three sit inside one pair of quotes.
        bildir(43) = TarihFormat(Now.ToShortDateString)
        bildir(44) = " "
        bildir(45) = Now.ToLongTimeString
        bildir(46) = "','"
        bildir(47) = nextİd
        bildir(48) = "')"
        ' String.Concat joins all 49 slots into one statement. The second argument passed to
        ' SorguCalistir is False.
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Same layout as STOK_HAREKET___DEVIR_EKLE without the CIKANMIKTAR column. There are 22
    ''' columns, every later slot is two lower, and the array ends at 46.
    ''' </summary>
    Public Sub STOK_HAREKET_KAYIT_GIRIS_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIRENMIKTAR As String, ByVal ALIS_FIYATI As String, ByVal ALIS_ISKONTO As String, ByVal TOPLAM_ALIS_TUTAR As String, ByVal ALIS_KDV As String, ByVal ALIS_KDV_TUTAR As String, ByVal STOK_ID As Integer, ByVal STOK_KODU As String, ByVal STOK_ADI As String, ByVal STOK_GRUP As String, Optional ByVal FIYAT_TIPI As Integer = 0, Optional ByVal IADE As Boolean = False)
        Dim bildir(46) As String
        ' The value order must follow this column list exactly. Because CIKANMIKTAR is left out,
        ' only the incoming quantity and the purchase-side prices are written.
        bildir(0) = "INSERT INTO TIGER3STOKHAREKET(TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,GIRENMIKTAR,ALIS_FIYATI,ALIS_ISKONTO,TOPLAM_ALIS_TUTAR,ALIS_KDV,ALIS_KDV_TUTAR,SABIT,STOK_ID,STOK_KODU,STOK_ADI,STOK_GRUP,FIYAT_TIPI,IADE,DML,SAYAC,DO_B,KAYIT_TARIHI,FIRMA_ID)VALUES('"
        bildir(1) = TARIH
        bildir(2) = "','"
        bildir(3) = CLS.SQL_METIN(ISLEMNO)
        bildir(4) = "','"
        bildir(5) = ISLEM_TURU
        bildir(6) = "','"
        bildir(7) = CLS.SQL_METIN(ACIKLAMA)
        bildir(8) = "','"
        bildir(9) = CLS.SAYI_DUZELT(GIRENMIKTAR)
        bildir(10) = "','"
        bildir(11) = CLS.SAYI_DUZELT(ALIS_FIYATI)
        bildir(12) = "','"
        bildir(13) = CLS.SAYI_DUZELT(ALIS_ISKONTO)
        bildir(14) = "','"
        bildir(15) = CLS.SAYI_DUZELT(TOPLAM_ALIS_TUTAR)
        bildir(16) = "','"
        bildir(17) = ALIS_KDV
        bildir(18) = "','"
        bildir(19) = CLS.SAYI_DUZELT(ALIS_KDV_TUTAR)
        bildir(20) = "','"
        bildir(21) = dms
        bildir(22) = "','"
        bildir(23) = CStr(STOK_ID)
        bildir(24) = "','"
        bildir(25) = CLS.SQL_METIN(STOK_KODU)
        bildir(26) = "','"
        bildir(27) = CLS.SQL_METIN(STOK_ADI)
        bildir(28) = "','"
        bildir(29) = CLS.SQL_METIN(STOK_GRUP)
        bildir(30) = "','"
        bildir(31) = CStr(FIYAT_TIPI)
        bildir(32) = "','"
        bildir(33) = CStr(Evet_Hayir(IADE))
        bildir(34) = "','"
        bildir(35) = dml
        bildir(36) = "','"
        bildir(37) = idCount
        bildir(38) = "','"
        bildir(39) = CStr(Evet_Hayir(dob))
        bildir(40) = "','"
        bildir(41) = TarihFormat(Now.ToShortDateString)
        bildir(42) = " "
        bildir(43) = Now.ToLongTimeString
        bildir(44) = "','"
        bildir(45) = nextİd
        bildir(46) = "')"
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Mirror of STOK_HAREKET_KAYIT_GIRIS_EKLE for outgoing movements. The slot positions are the
    ''' same, but the quantity and price values land in the CIKANMIKTAR and SATIS_* columns.
    ''' </summary>
    Public Sub STOK_HAREKET_KAYIT_CIKIS_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal CIKANMIKTAR As String, ByVal SATIS_FIYATI As String, ByVal SATIS_ISKONTO As String, ByVal TOPLAM_SATIS_TUTAR As String, ByVal SATIS_KDV As String, ByVal SATIS_KDV_TUTAR As String, ByVal STOK_ID As Integer, ByVal STOK_KODU As String, ByVal STOK_ADI As String, ByVal STOK_GRUP As String, Optional ByVal FIYAT_TIPI As Integer = 0, Optional ByVal IADE As Boolean = False)
        Dim bildir(46) As String
        ' The column list swaps GIRENMIKTAR and the ALIS_* columns for CIKANMIKTAR and the SATIS_*
        ' columns. The other columns keep the same order as the incoming insert, which lets the
        ' slot indices stay aligned.
        bildir(0) = "INSERT INTO TIGER3STOKHAREKET(TARIH,ISLEMNO,ISLEM_TURU,ACIKLAMA,CIKANMIKTAR,SATIS_FIYATI,SATIS_ISKONTO,TOPLAM_SATIS_TUTAR,SATIS_KDV,SATIS_KDV_TUTAR,SABIT,STOK_ID,STOK_KODU,STOK_ADI,STOK_GRUP,FIYAT_TIPI,IADE,DML,SAYAC,DO_B,KAYIT_TARIHI,FIRMA_ID)VALUES('"
        bildir(1) = TARIH
        bildir(2) = "','"
        bildir(3) = CLS.SQL_METIN(ISLEMNO)
        bildir(4) = "','"
        bildir(5) = ISLEM_TURU
        bildir(6) = "','"
        bildir(7) = CLS.SQL_METIN(ACIKLAMA)
        bildir(8) = "','"
        bildir(9) = CLS.SAYI_DUZELT(CIKANMIKTAR)
        bildir(10) = "','"
        bildir(11) = CLS.SAYI_DUZELT(SATIS_FIYATI)
        bildir(12) = "','"
        bildir(13) = CLS.SAYI_DUZELT(SATIS_ISKONTO)
        bildir(14) = "','"
        bildir(15) = CLS.SAYI_DUZELT(TOPLAM_SATIS_TUTAR)
        bildir(16) = "','"
        bildir(17) = SATIS_KDV
        bildir(18) = "','"
        bildir(19) = CLS.SAYI_DUZELT(SATIS_KDV_TUTAR)
        bildir(20) = "','"
        bildir(21) = dms
        bildir(22) = "','"
        bildir(23) = CStr(STOK_ID)
        bildir(24) = "','"
        bildir(25) = CLS.SQL_METIN(STOK_KODU)
        bildir(26) = "','"
        bildir(27) = CLS.SQL_METIN(STOK_ADI)
        bildir(28) = "','"
        bildir(29) = CLS.SQL_METIN(STOK_GRUP)
        bildir(30) = "','"
        bildir(31) = CStr(FIYAT_TIPI)
        bildir(32) = "','"
        bildir(33) = CStr(Evet_Hayir(IADE))
        bildir(34) = "','"
        bildir(35) = dml
        bildir(36) = "','"
        bildir(37) = idCount
        bildir(38) = "','"
        bildir(39) = CStr(Evet_Hayir(dob))
        bildir(40) = "','"
        bildir(41) = TarihFormat(Now.ToShortDateString)
        bildir(42) = " "
        bildir(43) = Now.ToLongTimeString
        bildir(44) = "','"
        bildir(45) = nextİd
        bildir(46) = "')"
        SorguCalistir(String.Concat(bildir), False)
    End Sub

    ''' <summary>
    ''' Adjusts a stock card's on-hand MIKTAR and its GIREN total together by the same amount. With
    ''' MIKTAR 10, GIREN 4 and amount "3": ARTI True gives 13 and 7, while ARTI False gives 7 and 1.
    ''' </summary>
    Public Sub STOK_KARTI_GIREN_MIKTAR_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal MIKTAR As String, ByVal ARTI As Boolean)
        ' Both branches build the same eight-slot statement. Only the two operators change, so the
        ' two columns always move in the same direction.
        Select Case ARTI
            Case True
                Dim bildir(7) As String
                ' The amount is not quoted here, because it is placed into arithmetic. Whatever
                ' CLS.SAYI_DUZELT returns must therefore read as a numeric literal in SQL.
                bildir(0) = "UPDATE TIGER3STOK SET MIKTAR = MIKTAR + "
                bildir(1) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(2) = ", GIREN = GIREN + "
                bildir(3) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(4) = " WHERE "
                ' SORGUKOLON is put into the SQL as a column name and SORGU_ID as a bare number.
                ' The update hits every TIGER3STOK row where that column equals the ID, with no
                ' FIRMA_ID condition.
                bildir(5) = SORGUKOLON
                bildir(6) = " = "
                bildir(7) = CStr(SORGU_ID)
                ' The appended empty string does not change the statement.
                SorguCalistir(String.Concat(bildir) & "", False)
            Case Else
                Dim bildir(7) As String
                bildir(0) = "UPDATE TIGER3STOK SET MIKTAR = MIKTAR - "
                bildir(1) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(2) = ", GIREN = GIREN - "
                bildir(3) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(4) = " WHERE "
                bildir(5) = SORGUKOLON
                bildir(6) = " = "
                bildir(7) = CStr(SORGU_ID)
                SorguCalistir(String.Concat(bildir) & "", False)
        End Select
    End Sub
    ''' <summary>
    ''' Adjusts MIKTAR and the CIKAN total in opposite directions. With MIKTAR 10, CIKAN 2 and
    ''' amount "3": ARTI True records an outgoing 3, giving 7 and 5. ARTI False undoes it, giving 13
    ''' and -1.
    ''' </summary>
    Public Sub STOK_KARTI_CIKAN_MIKTAR_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal MIKTAR As String, ByVal ARTI As Boolean)
        Select Case ARTI
            Case True
                Dim bildir(7) As String
                ' The True branch subtracts from stock while adding to CIKAN. This is the reverse
                ' of the GIREN method, where both columns rise together.
                bildir(0) = "UPDATE TIGER3STOK SET MIKTAR = MIKTAR - "
                bildir(1) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(2) = ", CIKAN = CIKAN + "
                bildir(3) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(4) = " WHERE "
                bildir(5) = SORGUKOLON
                bildir(6) = " = "
                bildir(7) = CStr(SORGU_ID)
                SorguCalistir(String.Concat(bildir) & "", False)
            Case Else
                Dim bildir(7) As String
                ' The Else branch reverses the True branch exactly, so calling with True and then
                ' False for the same amount leaves both columns unchanged.
                bildir(0) = "UPDATE TIGER3STOK SET MIKTAR = MIKTAR + "
                bildir(1) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(2) = ", CIKAN = CIKAN - "
                bildir(3) = CLS.SAYI_DUZELT(MIKTAR)
                bildir(4) = " WHERE "
                bildir(5) = SORGUKOLON
                bildir(6) = " = "
                bildir(7) = CStr(SORGU_ID)
                SorguCalistir(String.Concat(bildir) & "", False)
        End Select
    End Sub
    ''' <summary>
    ''' Deletes stock card rows only when both FIRMA_ID equals nextİd and the chosen column equals
    ''' SORGU_ID.
    ''' </summary>
    Public Sub STOK_KARTI_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim bildir(5) As String
        ' FIRMA_ID is compared as a quoted string. The SORGUKOLON comparison below is not quoted.
        bildir(0) = "DELETE FROM TIGER3STOK WHERE FIRMA_ID = '"
        bildir(1) = nextİd
        bildir(2) = "' AND "
        bildir(3) = SORGUKOLON
        bildir(4) = " = "
        bildir(5) = CStr(SORGU_ID)
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Removes every TIGER3STOK row whose YIL matches the given year, with no FIRMA_ID condition.
    ''' This call passes True to SorguCalistir.
    ''' </summary>
    Public Sub STOK_KARTI_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        SorguCalistir("DELETE FROM TIGER3STOK WHERE YIL = '" & DEVREDILECEK_YIL & "'", True)
    End Sub
    ''' <summary>
    ''' Same shape as STOK_KARTI_SIL but on TIGER3STOKHAREKET: the match needs both FIRMA_ID =
    ''' nextİd and SORGUKOLON = SORGU_ID.
    ''' </summary>
    Public Sub STOK_HAREKET_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim bildir(5) As String
        bildir(0) = "DELETE FROM TIGER3STOKHAREKET WHERE FIRMA_ID = '"
        bildir(1) = nextİd
        bildir(2) = "' AND "
        bildir(3) = SORGUKOLON
        bildir(4) = " = "
        bildir(5) = CStr(SORGU_ID)
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Deletes movement rows by the chosen column alone, with no FIRMA_ID condition, and passes
    ''' True. SORGU_ID is turned into text by the &amp; operator.
    ''' </summary>
    Public Sub STOK_HAREKET_SIL_DELETE(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String)
        SorguCalistir("DELETE FROM TIGER3STOKHAREKET WHERE " & SORGU_KOLON & " = " & SORGU_ID, True)
    End Sub
    ''' <summary>
    ''' Sends exactly the same DELETE as STOK_HAREKET_SIL_DELETE, so cancelling an operation removes
    ''' its movement rows outright.
    ''' </summary>
    Public Sub STOK_HAREKET_ISLEM_IPTAL(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String)
        SorguCalistir("DELETE FROM TIGER3STOKHAREKET WHERE " & SORGU_KOLON & " = " & SORGU_ID, True)
    End Sub
    ''' <summary>
    ''' Removes every movement row of the given YIL regardless of FIRMA_ID, the movement-table
    ''' counterpart of STOK_KARTI_DEVIRDEN_SIL.
    ''' </summary>
    Public Sub STOK_HAREKET_DEVIRDEN_SIL(ByVal DEVREDILECEK_YIL As String)
        SorguCalistir("DELETE FROM TIGER3STOKHAREKET WHERE YIL = '" & DEVREDILECEK_YIL & "'", True)
    End Sub
    ''' <summary>
    ''' Inserts one extra-info row linked to a stock card through STOK_KART_ID.
    ''' </summary>
    Public Sub STOK_KARTI_EK_BILGI_EKLE(ByVal STOK_KART_ID As Long, ByVal STOK_KART_ACIKLAMA As String, ByVal STOK_KART_OZELLIK As String, ByVal STOK_KART_RESIM As String)
        Dim bildir(10) As String
        ' The first value is STOK_KART_ID, written unquoted as a number. The ",'" in the next slot
        ' opens the quote for the text values that follow.
        bildir(0) = "INSERT INTO TIGER3STOKEKBILGI(STOK_KART_ID,STOK_KART_ACIKLAMA,STOK_KART_OZELLIK,STOK_KART_RESIM,FIRMA_ID)VALUES("
        bildir(1) = CStr(STOK_KART_ID)
        bildir(2) = ",'"
        bildir(3) = CLS.SQL_METIN(STOK_KART_ACIKLAMA)
        bildir(4) = "','"
        bildir(5) = CLS.SQL_METIN(STOK_KART_OZELLIK)
        bildir(6) = "','"
        bildir(7) = CLS.SQL_METIN(STOK_KART_RESIM)
        bildir(8) = "','"
        bildir(9) = nextİd
        bildir(10) = "')"
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Deletes by the table's own ID, with no FIRMA_ID condition.
    ''' </summary>
    Public Sub STOK_KARTI_EK_BILGI_SIL(ByVal SORGU_ID As Long)
        SorguCalistir("DELETE FROM TIGER3STOKEKBILGI WHERE ID = " & SORGU_ID, True)
    End Sub
    ''' <summary>
    ''' Rewrites all three text columns and FIRMA_ID on one extra-info row. No column is skipped.
    ''' </summary>
    Public Sub STOK_KARTI_EK_BILGI_GUNCELLE(ByVal STOK_KART_ID As Long, ByVal STOK_KART_ACIKLAMA As String, ByVal STOK_KART_OZELLIK As String, ByVal STOK_KART_RESIM As String)
        'GÜNCELLEME İLE İLGİLİ ***
        Dim bildir(9) As String
        bildir(0) = "UPDATE TIGER3STOKEKBILGI SET STOK_KART_ACIKLAMA = '"
        bildir(1) = CLS.SQL_METIN(STOK_KART_ACIKLAMA)
        bildir(2) = "', STOK_KART_OZELLIK = '"
        bildir(3) = CLS.SQL_METIN(STOK_KART_OZELLIK)
        bildir(4) = "', STOK_KART_RESIM = '"
        bildir(5) = CLS.SQL_METIN(STOK_KART_RESIM)
        bildir(6) = "', FIRMA_ID = '"
        bildir(7) = nextİd
        ' The row is chosen by the table's ID column, not by STOK_KART_ID, so callers must pass
        ' the extra-info row's own ID in the STOK_KART_ID parameter.
        bildir(8) = "' WHERE ID = "
        bildir(9) = CStr(STOK_KART_ID)
        SorguCalistir(String.Concat(bildir), False)
    End Sub
    ''' <summary>
    ''' Inserts a new stock card with every column supplied. MIKTAR starts at the passed value, and
    ''' later changes go through the MIKTAR_GUNCELLE methods.
    ''' </summary>
    Public Sub STOK_KARTI_EKLE(ByVal KODU As String, ByVal BARKODU As String, ByVal ADI As String, ByVal TURU As String, ByVal GRUP As String, ByVal ALT_GRUP As String, ByVal BIRIM As String, ByVal ALT_BIRIM As String, ByVal BIRIMCARPAN As String, ByVal MIKTAR As String, ByVal KRITIKMIKTAR As String, ByVal URETICI As String, ByVal GARANTI As String, ByVal GARANTI_SURESI As String, ByVal KDV_YUZDE As Integer, ByVal ALIS_KDVSI As String, ByVal SATIS_KDVSI As String, ByVal ALIS_FIYATI As String, ByVal ALIS_FIYATI_2 As String, ByVal ALIS_FIYATI_3 As String, ByVal ALIS_FIYATI_4 As String, ByVal ALIS_FIYATI_5 As String, ByVal SATIS_FIYATI As String, ByVal SATIS_FIYATI_2 As String, ByVal SATIS_FIYATI_3 As String, ByVal SATIS_FIYATI_4 As String, ByVal SATIS_FIYATI_5 As String, ByVal STOK_DURUM As Boolean, ByVal STOK_NOT As String, ByVal ARA_GRUP As String)
        Dim bildir(74) As String
        ' There are 36 columns. Note that SABIT, DML, KAYIT_TARIHI, SAYAC, DO_B come in a
        ' different order from the movement inserts, so the slots from 59 onward must follow this
        ' list and not the movement layout.
        bildir(0) = "INSERT INTO TIGER3STOK(KODU,BARKODU,ADI,TURU,GRUP,ALT_GRUP,BIRIM,ALT_BIRIM,BIRIMCARPAN,MIKTAR,KRITIKMIKTAR,URETICI,GARANTI,GARANTI_SURESI,KDV_YUZDE,ALIS_KDVSI,SATIS_KDVSI,ALIS_FIYATI,ALIS_FIYATI_2,ALIS_FIYATI_3,ALIS_FIYATI_4,ALIS_FIYATI_5,SATIS_FIYATI,SATIS_FIYATI_2,SATIS_FIYATI_3,SATIS_FIYATI_4,SATIS_FIYATI_5,STOK_DURUM,STOK_NOT,SABIT,DML,KAYIT_TARIHI,SAYAC,DO_B,ARA_GRUP,FIRMA_ID)VALUES('"
        bildir(1) = CLS.SQL_METIN(KODU)
        bildir(2) = "','"
        bildir(3) = CLS.SQL_METIN(BARKODU)
        bildir(4) = "','"
        ' ADI is the one text field not passed through CLS.SQL_METIN. It is trimmed and has every
        ' single quote removed, so "Ali's" is stored as "Alis".
        bildir(5) = Trim(ADI).Replace("'", "")
        bildir(6) = "','"
        bildir(7) = CLS.SQL_METIN(TURU)
        bildir(8) = "','"
        bildir(9) = CLS.SQL_METIN(GRUP)
        bildir(10) = "','"
        bildir(11) = CLS.SQL_METIN(ALT_GRUP)
        bildir(12) = "','"
        bildir(13) = CLS.SQL_METIN(BIRIM)
        bildir(14) = "','"
        bildir(15) = CLS.SQL_METIN(ALT_BIRIM)
        bildir(16) = "','"
        bildir(17) = CLS.SAYI_DUZELT(BIRIMCARPAN)
        bildir(18) = "','"
        bildir(19) = CLS.SAYI_DUZELT(MIKTAR)
        bildir(20) = "','"
        bildir(21) = CLS.SAYI_DUZELT(KRITIKMIKTAR)
        bildir(22) = "','"
        bildir(23) = CLS.SQL_METIN(URETICI)
        bildir(24) = "','"
        bildir(25) = CLS.SQL_METIN(GARANTI)
        bildir(26) = "','"
        bildir(27) = CLS.SQL_METIN(GARANTI_SURESI)
        bildir(28) = "','"
        ' KDV_YUZDE is an Integer, converted with CStr and still written inside quotes.
        bildir(29) = CStr(KDV_YUZDE)
        bildir(30) = "','"
        bildir(31) = CLS.SQL_METIN(ALIS_KDVSI)
        bildir(32) = "','"
        bildir(33) = CLS.SQL_METIN(SATIS_KDVSI)
        bildir(34) = "','"
        bildir(35) = CLS.SAYI_DUZELT(ALIS_FIYATI)
        bildir(36) = "','"
        bildir(37) = CLS.SAYI_DUZELT(ALIS_FIYATI_2)
        bildir(38) = "','"
        bildir(39) = CLS.SAYI_DUZELT(ALIS_FIYATI_3)
        bildir(40) = "','"
        bildir(41) = CLS.SAYI_DUZELT(ALIS_FIYATI_4)
        bildir(42) = "','"
        bildir(43) = CLS.SAYI_DUZELT(ALIS_FIYATI_5)
        bildir(44) = "','"
        bildir(45) = CLS.SAYI_DUZELT(SATIS_FIYATI)
        bildir(46) = "','"
        bildir(47) = CLS.SAYI_DUZELT(SATIS_FIYATI_2)
        bildir(48) = "','"
        bildir(49) = CLS.SAYI_DUZELT(SATIS_FIYATI_3)
        bildir(50) = "','"
        bildir(51) = CLS.SAYI_DUZELT(SATIS_FIYATI_4)
        bildir(52) = "','"
        bildir(53) = CLS.SAYI_DUZELT(SATIS_FIYATI_5)
        bildir(54) = "','"
        bildir(55) = CStr(Evet_Hayir(STOK_DURUM))
        bildir(56) = "','"
        bildir(57) = CLS.SQL_METIN(STOK_NOT)
        bildir(58) = "','"
        bildir(59) = dms
        bildir(60) = "','"
        bildir(61) = dml
        bildir(62) = "','"
        ' As in the movement inserts, KAYIT_TARIHI is built from three slots: the formatted short
        ' date, a space and the long time.
        bildir(63) = TarihFormat(Now.ToShortDateString)
        bildir(64) = " "
        bildir(65) = Now.ToLongTimeString
        bildir(66) = "','"
        bildir(67) = idCount
        bildir(68) = "','"
        bildir(69) = CStr(Evet_Hayir(dob))
        bildir(70) = "','"
        bildir(71) = CLS.SQL_METIN(ARA_GRUP)
        bildir(72) = "','"
        bildir(73) = nextİd
        bildir(74) = "')"
        SorguCalistir(String.Concat(bildir), False)
    End Sub

    ''' <summary>
    ''' Builds an UPDATE that sets only the optional fields the caller supplied. The bookkeeping
    ''' columns are always rewritten. MIKTAR cannot be set here at all.
    ''' </summary>
    Public Sub STOK_KARTI_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal KODU As String = Nothing, Optional ByVal BARKODU As String = Nothing, Optional ByVal ADI As String = Nothing, Optional ByVal TURU As String = Nothing, Optional ByVal GRUP As String = Nothing, Optional ByVal ALT_GRUP As String = Nothing, Optional ByVal BIRIM As String = Nothing, Optional ByVal ALT_BIRIM As String = Nothing, Optional ByVal BIRIMCARPAN As String = Nothing, Optional ByVal KRITIKMIKTAR As String = Nothing, Optional ByVal URETICI As String = Nothing, Optional ByVal GARANTI As String = Nothing, Optional ByVal GARANTI_SURESI As String = Nothing, Optional ByVal KDV_YUZDE As Integer = 0, Optional ByVal ALIS_KDVSI As String = Nothing, Optional ByVal SATIS_KDVSI As String = Nothing, Optional ByVal ALIS_FIYATI As String = Nothing, Optional ByVal ALIS_FIYATI_2 As String = Nothing, Optional ByVal ALIS_FIYATI_3 As String = Nothing, Optional ByVal ALIS_FIYATI_4 As String = Nothing, Optional ByVal ALIS_FIYATI_5 As String = Nothing, Optional ByVal SATIS_FIYATI As String = Nothing, Optional ByVal SATIS_FIYATI_2 As String = Nothing, Optional ByVal SATIS_FIYATI_3 As String = Nothing, Optional ByVal SATIS_FIYATI_4 As String = Nothing, Optional ByVal SATIS_FIYATI_5 As String = Nothing, Optional ByVal STOK_DURUM As Boolean = True, Optional ByVal STOK_NOT As String = Nothing, Optional ByVal ARA_GRUP As String = Nothing)
        'GÜNCELLEME İLE İLGİLİ ***
        Dim BILDIR As String
        BILDIR = "UPDATE TIGER3STOK SET "
        ' In VB, comparing a String with Nothing treats Nothing as an empty string. An empty value
        ' is therefore skipped just like an omitted one, so this method cannot clear a text or
        ' price field to empty.
        If KODU <> Nothing Then BILDIR = BILDIR & " KODU = '" & CLS.SQL_METIN(KODU) & "',"
        If BARKODU <> Nothing Then BILDIR = BILDIR & " BARKODU = '" & CLS.SQL_METIN(BARKODU) & "',"
        If ADI <> Nothing Then BILDIR = BILDIR & " ADI = '" & CLS.SQL_METIN(ADI) & "',"
        If TURU <> Nothing Then BILDIR = BILDIR & " TURU = '" & CLS.SQL_METIN(TURU) & "',"
        If GRUP <> Nothing Then BILDIR = BILDIR & " GRUP = '" & CLS.SQL_METIN(GRUP) & "',"
        If ALT_GRUP <> Nothing Then BILDIR = BILDIR & " ALT_GRUP = '" & CLS.SQL_METIN(ALT_GRUP) & "',"
        If BIRIM <> Nothing Then BILDIR = BILDIR & " BIRIM = '" & CLS.SQL_METIN(BIRIM) & "',"
        If ALT_BIRIM <> Nothing Then BILDIR = BILDIR & " ALT_BIRIM = '" & CLS.SQL_METIN(ALT_BIRIM) & "',"
        If BIRIMCARPAN <> Nothing Then BILDIR = BILDIR & " BIRIMCARPAN = '" & CLS.SAYI_DUZELT(BIRIMCARPAN) & "',"
        If KRITIKMIKTAR <> Nothing Then BILDIR = BILDIR & " KRITIKMIKTAR = '" & CLS.SAYI_DUZELT(KRITIKMIKTAR) & "',"
        If URETICI <> Nothing Then BILDIR = BILDIR & " URETICI = '" & CLS.SQL_METIN(URETICI) & "',"
        If GARANTI <> Nothing Then BILDIR = BILDIR & " GARANTI = '" & CLS.SQL_METIN(GARANTI) & "',"
        If GARANTI_SURESI <> Nothing Then BILDIR = BILDIR & " GARANTI_SURESI = '" & CLS.SQL_METIN(GARANTI_SURESI) & "',"
        ' KDV_YUZDE is always written. Leaving it out sets the stored rate to 0.
        BILDIR = BILDIR & " KDV_YUZDE = '" & KDV_YUZDE & "',"
        If ALIS_KDVSI <> Nothing Then BILDIR = BILDIR & " ALIS_KDVSI = '" & CLS.SQL_METIN(ALIS_KDVSI) & "',"
        If SATIS_KDVSI <> Nothing Then BILDIR = BILDIR & " SATIS_KDVSI = '" & CLS.SQL_METIN(SATIS_KDVSI) & "',"
        If ALIS_FIYATI <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI = '" & CLS.SAYI_DUZELT(ALIS_FIYATI) & "',"
        If ALIS_FIYATI_2 <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI_2 = '" & CLS.SAYI_DUZELT(ALIS_FIYATI_2) & "',"
        If ALIS_FIYATI_3 <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI_3 = '" & CLS.SAYI_DUZELT(ALIS_FIYATI_3) & "',"
        If ALIS_FIYATI_4 <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI_4 = '" & CLS.SAYI_DUZELT(ALIS_FIYATI_4) & "',"
        If ALIS_FIYATI_5 <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI_5 = '" & CLS.SAYI_DUZELT(ALIS_FIYATI_5) & "',"
        If SATIS_FIYATI <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI = '" & CLS.SAYI_DUZELT(SATIS_FIYATI) & "',"
        If SATIS_FIYATI_2 <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI_2 = '" & CLS.SAYI_DUZELT(SATIS_FIYATI_2) & "',"
        If SATIS_FIYATI_3 <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI_3 = '" & CLS.SAYI_DUZELT(SATIS_FIYATI_3) & "',"
        If SATIS_FIYATI_4 <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI_4 = '" & CLS.SAYI_DUZELT(SATIS_FIYATI_4) & "',"
        If SATIS_FIYATI_5 <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI_5 = '" & CLS.SAYI_DUZELT(SATIS_FIYATI_5) & "',"
        ' STOK_DURUM is always written, and its default is True. A caller that omits it overwrites
        ' any stored False.
        BILDIR = BILDIR & " STOK_DURUM = '" & Evet_Hayir(STOK_DURUM) & "',"
        If STOK_NOT <> Nothing Then BILDIR = BILDIR & " STOK_NOT = '" & CLS.SQL_METIN(STOK_NOT) & "',"
        If ARA_GRUP <> Nothing Then BILDIR = BILDIR & " ARA_GRUP = '" & CLS.SQL_METIN(ARA_GRUP) & "',"
        BILDIR = BILDIR & " DML = '" & dml & "',"
        BILDIR = BILDIR & " SAYAC = '" & idCount & "',"
        ' DO_B is always reset to '0' here, whereas the insert methods write Evet_Hayir(dob).
        BILDIR = BILDIR & " DO_B = '0',"
        BILDIR = BILDIR & " KAYIT_TARIHI = '" & TarihFormat(Now.ToShortDateString) & " " & Now.ToLongTimeString & "',"
        BILDIR = BILDIR & " SABIT = '" & dms & "',"
        ' Every clause above ends with a comma, and this last fixed clause has none, so the SET
        ' list is always well-formed. Any new clause must be added before this line.
        BILDIR = BILDIR & " FIRMA_ID = '" & nextİd & "'"
        ' Unlike the MIKTAR updates, SORGU_ID is compared here as a quoted string.
        BILDIR = BILDIR & " WHERE " & SORGUKOLON & "='" & SORGU_ID & "'"
        SorguCalistir(BILDIR, False)
    End Sub

    ''' <summary>
    ''' Builds a partial UPDATE for incoming movement rows, following the same rules as
    ''' STOK_KARTI_GUNCELLE: supplied strings are included and empty or omitted ones are skipped.
    ''' </summary>
    Public Sub STOK_HAREKET_GIRIS_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal TARIH As String = Nothing, Optional ByVal ISLEMNO As String = Nothing, Optional ByVal ISLEM_TURU As String = Nothing, Optional ByVal ACIKLAMA As String = Nothing, Optional ByVal GIRENMIKTAR As String = Nothing, Optional ByVal ALIS_FIYATI As String = Nothing, Optional ByVal ALIS_ISKONTO As String = Nothing, Optional ByVal TOPLAM_ALIS_TUTAR As String = Nothing, Optional ByVal ALIS_KDV As String = Nothing, Optional ByVal ALIS_KDV_TUTAR As String = Nothing, Optional ByVal STOK_ID As Long = 0, Optional ByVal STOK_KODU As String = Nothing, Optional ByVal STOK_ADI As String = Nothing, Optional ByVal STOK_GRUP As String = Nothing, Optional ByVal FIYAT_TIPI As Integer = 0, Optional ByVal IADE As Boolean = False)
        Dim BILDIR As String
        BILDIR = "UPDATE TIGER3STOKHAREKET SET "
        ' TARIH, ISLEM_TURU and ALIS_KDV are written exactly as passed, without going through CLS.
        If TARIH <> Nothing Then BILDIR = BILDIR & " TARIH = '" & TARIH & "',"
        If ISLEMNO <> Nothing Then BILDIR = BILDIR & " ISLEMNO = '" & CLS.SQL_METIN(ISLEMNO) & "',"
        If ISLEM_TURU <> Nothing Then BILDIR = BILDIR & " ISLEM_TURU = '" & ISLEM_TURU & "',"
        If ACIKLAMA <> Nothing Then BILDIR = BILDIR & " ACIKLAMA = '" & CLS.SQL_METIN(ACIKLAMA) & "',"
        If GIRENMIKTAR <> Nothing Then BILDIR = BILDIR & " GIRENMIKTAR = '" & CLS.SAYI_DUZELT(GIRENMIKTAR) & "',"
        If ALIS_FIYATI <> Nothing Then BILDIR = BILDIR & " ALIS_FIYATI = '" & CLS.SAYI_DUZELT(ALIS_FIYATI) & "',"
        If ALIS_ISKONTO <> Nothing Then BILDIR = BILDIR & " ALIS_ISKONTO = '" & CLS.SAYI_DUZELT(ALIS_ISKONTO) & "',"
        If TOPLAM_ALIS_TUTAR <> Nothing Then BILDIR = BILDIR & " TOPLAM_ALIS_TUTAR = '" & CLS.SAYI_DUZELT(TOPLAM_ALIS_TUTAR) & "',"
        If ALIS_KDV <> Nothing Then BILDIR = BILDIR & " ALIS_KDV = '" & ALIS_KDV & "',"
        If ALIS_KDV_TUTAR <> Nothing Then BILDIR = BILDIR & " ALIS_KDV_TUTAR = '" & CLS.SAYI_DUZELT(ALIS_KDV_TUTAR) & "',"
        ' STOK_ID and FIYAT_TIPI are skipped when they are 0, so neither can be set to 0 through
        ' this method.
        If STOK_ID <> 0 Then BILDIR = BILDIR & " STOK_ID = '" & STOK_ID & "',"
        If STOK_KODU <> Nothing Then BILDIR = BILDIR & " STOK_KODU = '" & CLS.SQL_METIN(STOK_KODU) & "',"
        If STOK_ADI <> Nothing Then BILDIR = BILDIR & " STOK_ADI = '" & CLS.SQL_METIN(STOK_ADI) & "',"
        If STOK_GRUP <> Nothing Then BILDIR = BILDIR & " STOK_GRUP = '" & CLS.SQL_METIN(STOK_GRUP) & "',"
        If FIYAT_TIPI <> 0 Then BILDIR = BILDIR & " FIYAT_TIPI = '" & FIYAT_TIPI & "',"
        ' IADE is always written, with a default of False. Omitting it therefore clears a stored
        ' return flag.
        BILDIR = BILDIR & " IADE = '" & Evet_Hayir(IADE) & "',"
        BILDIR = BILDIR & " DML = '" & dml & "',"
        BILDIR = BILDIR & " SAYAC = '" & idCount & "',"
        BILDIR = BILDIR & " DO_B = '0',"
        BILDIR = BILDIR & " KAYIT_TARIHI = '" & TarihFormat(Now.ToShortDateString) & " " & Now.ToLongTimeString & "',"
        BILDIR = BILDIR & " SABIT = '" & dms & "',"
        BILDIR = BILDIR & " FIRMA_ID = '" & nextİd & "'"
        BILDIR = BILDIR & " WHERE " & SORGUKOLON & "='" & SORGU_ID & "'"
        SorguCalistir(BILDIR, False)
    End Sub
    ''' <summary>
    ''' Outgoing counterpart of STOK_HAREKET_GIRIS_GUNCELLE. It writes the SATIS_* columns and
    ''' CIKANMIKTAR and follows the same skip rules for Nothing, empty and 0.
    ''' </summary>
    Public Sub STOK_HAREKET_CIKIS_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, Optional ByVal TARIH As String = Nothing, Optional ByVal ISLEMNO As String = Nothing, Optional ByVal ISLEM_TURU As String = Nothing, Optional ByVal ACIKLAMA As String = Nothing, Optional ByVal CIKANMIKTAR As String = Nothing, Optional ByVal SATIS_FIYATI As String = Nothing, Optional ByVal SATIS_ISKONTO As String = Nothing, Optional ByVal TOPLAM_SATIS_TUTAR As String = Nothing, Optional ByVal SATIS_KDV As String = Nothing, Optional ByVal SATIS_KDV_TUTAR As String = Nothing, Optional ByVal STOK_ID As Long = 0, Optional ByVal STOK_KODU As String = Nothing, Optional ByVal STOK_ADI As String = Nothing, Optional ByVal STOK_GRUP As String = Nothing, Optional ByVal FIYAT_TIPI As Integer = 0, Optional ByVal IADE As Boolean = False)
        Dim BILDIR As String
        BILDIR = "UPDATE TIGER3STOKHAREKET SET "
        If TARIH <> Nothing Then BILDIR = BILDIR & " TARIH = '" & TARIH & "',"
        If ISLEMNO <> Nothing Then BILDIR = BILDIR & " ISLEMNO = '" & CLS.SQL_METIN(ISLEMNO) & "',"
        If ISLEM_TURU <> Nothing Then BILDIR = BILDIR & " ISLEM_TURU = '" & ISLEM_TURU & "',"
        If ACIKLAMA <> Nothing Then BILDIR = BILDIR & " ACIKLAMA = '" & CLS.SQL_METIN(ACIKLAMA) & "',"
        If CIKANMIKTAR <> Nothing Then BILDIR = BILDIR & " CIKANMIKTAR = '" & CLS.SAYI_DUZELT(CIKANMIKTAR) & "',"
        If SATIS_FIYATI <> Nothing Then BILDIR = BILDIR & " SATIS_FIYATI = '" & CLS.SAYI_DUZELT(SATIS_FIYATI) & "',"
        If SATIS_ISKONTO <> Nothing Then BILDIR = BILDIR & " SATIS_ISKONTO = '" & CLS.SAYI_DUZELT(SATIS_ISKONTO) & "',"
        If TOPLAM_SATIS_TUTAR <> Nothing Then BILDIR = BILDIR & " TOPLAM_SATIS_TUTAR = '" & CLS.SAYI_DUZELT(TOPLAM_SATIS_TUTAR) & "',"
        If SATIS_KDV <> Nothing Then BILDIR = BILDIR & " SATIS_KDV = '" & SATIS_KDV & "',"
        If SATIS_KDV_TUTAR <> Nothing Then BILDIR = BILDIR & " SATIS_KDV_TUTAR = '" & CLS.SAYI_DUZELT(SATIS_KDV_TUTAR) & "',"
        If STOK_ID <> 0 Then BILDIR = BILDIR & " STOK_ID = '" & STOK_ID & "',"
        If STOK_KODU <> Nothing Then BILDIR = BILDIR & " STOK_KODU = '" & CLS.SQL_METIN(STOK_KODU) & "',"
        If STOK_ADI <> Nothing Then BILDIR = BILDIR & " STOK_ADI = '" & CLS.SQL_METIN(STOK_ADI) & "',"
        If STOK_GRUP <> Nothing Then BILDIR = BILDIR & " STOK_GRUP = '" & CLS.SQL_METIN(STOK_GRUP) & "',"
        If FIYAT_TIPI <> 0 Then BILDIR = BILDIR & " FIYAT_TIPI = '" & FIYAT_TIPI & "',"
        BILDIR = BILDIR & " IADE = '" & Evet_Hayir(IADE) & "',"
        ' The dms value is written to both CIKIS_SABIT and SABIT in this update. The incoming
        ' update writes SABIT only.
        BILDIR = BILDIR & " CIKIS_SABIT = '" & dms & "',"
        BILDIR = BILDIR & " DML = '" & dml & "',"
        BILDIR = BILDIR & " SAYAC = '" & idCount & "',"
        BILDIR = BILDIR & " DO_B = '0',"
        BILDIR = BILDIR & " KAYIT_TARIHI = '" & TarihFormat(Now.ToShortDateString) & " " & Now.ToLongTimeString & "',"
        BILDIR = BILDIR & " SABIT = '" & dms & "',"
        BILDIR = BILDIR & " FIRMA_ID = '" & nextİd & "'"
        BILDIR = BILDIR & " WHERE " & SORGUKOLON & "='" & SORGU_ID & "'"
        SorguCalistir(BILDIR, False)
    End Sub

End Class
End Namespace
