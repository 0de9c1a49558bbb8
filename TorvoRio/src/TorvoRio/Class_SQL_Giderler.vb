Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
Partial Public Class Class_SQL_Giderler
    ''' <summary>
    ''' Built from the connection string in SelectionLoader.userDataToken; every query and command
    ''' in this class is meant to share this one connection.
    ''' </summary>
    Public SQL_CONNECTX As FbConnection = New FbConnection(SelectionLoader.userDataToken)
    Dim SQL_COMMANDX As FbCommand
    Dim SQL_ADAPTERX As New FbDataAdapter

    ''' <summary>
    ''' Holds only the result of the most recent SQL_DATABASE_SOURCE_X call, so readers must use it
    ''' right after that call and before another query replaces it.
    ''' </summary>
    Dim SQL_DATASETX As New DataSet

    Dim FONKSIYON As New Class1

    ''' <summary>
    ''' Runs a SELECT and loads its rows into a new SQL_DATASETX; the connection is closed first if
    ''' it is already open, so each query starts on a freshly opened connection.
    ''' </summary>
    Sub SQL_DATABASE_SOURCE_X(ByRef CMD_SOURCE As String)

        If SQL_CONNECTX.State = ConnectionState.Open Then SQL_CONNECTX.Close()
        SQL_CONNECTX.Open()
        Try

            SQL_COMMANDX = New FbCommand(CMD_SOURCE, SQL_CONNECTX)

            ' A new DataSet per call keeps rows from an earlier query from mixing into this
            ' result.
            SQL_DATASETX = New DataSet

            SQL_ADAPTERX = New FbDataAdapter(SQL_COMMANDX)

            Dim SATIR_SAYISI As Integer = SQL_ADAPTERX.Fill(SQL_DATASETX)

        Finally
            ' Closing in Finally means the connection is released even when Fill throws, and the
            ' exception still reaches the caller.
            SQL_CONNECTX.Close()
            If SQL_ADAPTERX IsNot Nothing Then SQL_ADAPTERX.Dispose()
            If SQL_COMMANDX IsNot Nothing Then SQL_COMMANDX.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing comes back unchanged, and VB string concatenation then treats it
    ''' as empty text.
    ''' </summary>
    Private Function SQL_METIN(ByVal DEGER As String) As String
        If DEGER Is Nothing Then Return DEGER
        Return DEGER.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns the largest GIDER_ID, since the rows are sorted descending and row 0 is taken; an
    ''' empty table gives 1. The Object cell is converted to Long implicitly.
    ''' </summary>
    Public ReadOnly Property GIDER_ID_AL() As Long
        Get
            SQL_DATABASE_SOURCE_X("SELECT GIDER_ID FROM GIDERLISTESI order by GIDER_ID desc")
            If SQL_DATASETX.Tables(0).Rows.Count = 0 Then
                Return 1
            Else
                Return SQL_DATASETX.Tables(0).Rows(0)(0)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Feeds the same number as GIDER_ID_AL into FONKSIYON.SISTEMATIK_URET, so an empty table and a
    ''' table whose top GIDER_ID is 1 both pass 1.
    ''' </summary>
    Public ReadOnly Property GIDER_KODU_URET() As String

        Get
            SQL_DATABASE_SOURCE_X("SELECT GIDER_ID FROM GIDERLISTESI order by GIDER_ID desc")

            If SQL_DATASETX.Tables(0).Rows.Count = 0 Then
                Return FONKSIYON.SISTEMATIK_URET(1)
            Else
                Return FONKSIYON.SISTEMATIK_URET(SQL_DATASETX.Tables(0).Rows(0)(0))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Inserts one expense card; the last six columns come from SelectionLoader values and the
    ''' current time, not from the arguments.
    ''' </summary>
    Sub GIDER_EKLE(ByVal GIDER_KODU As String, ByVal GIDER_ADI As String, ByVal GIDER_TIPI As Byte, ByVal GIDER_OTOMATIKODEME As Boolean, ByVal GIDER_ODEME_ARALIGI As String, ByVal GIDER_UYARI As Boolean, ByVal GIDER_VADETARIHI As String, ByVal GIDER_TUTAR As String)

        ' CInt on a Boolean gives -1 for True and 0 for False, so the flag columns get '-1' or
        ' '0'. CStr(Now.Date) has no time part, and the long time string is appended after a
        ' space, both in the current culture's format.
        Dim cust_data As String = "INSERT INTO GIDERLISTESI (GIDER_KODU,GIDER_ADI,GIDER_TIPI,GIDER_OTOMATIKODEME,GIDER_ODEME_ARALIGI,GIDER_UYARI,GIDER_VADETARIHI,GIDER_TUTAR,GIDER_ID,GIDER_OTOMATIKODEME_SON_TARIH,KAYIT_TARIHI,GIDER_ODEME_ID,GIDER_ODEME_SIRA_ID,GIDER_ODEME_KODU) VALUES ('" & SQL_METIN(GIDER_KODU) & "','" & SQL_METIN(GIDER_ADI) & "','" & GIDER_TIPI & "','" & CInt(GIDER_OTOMATIKODEME) & "','" & SQL_METIN(GIDER_ODEME_ARALIGI) & "','" & CInt(GIDER_UYARI) & "','" & SQL_METIN(GIDER_VADETARIHI) & "','" & SQL_METIN(FONKSIYON.SAYI_DUZELT(GIDER_TUTAR)) & "','" & SelectionLoader.dms & "','" & SelectionLoader.dml & "','" & CStr(Now.Date) & " " & Now.ToLongTimeString & "','" & SelectionLoader.idCount & "','" & CInt(SelectionLoader.dob) & "','" & SelectionLoader.nextİd & "')"

        SQL_KOMUT_CALISTIR(cust_data, False)

    End Sub

    ''' <summary>
    ''' When the optional day or month is left out, -1 is written for it. Those numbers go in
    ''' unquoted, while UYARI_ID is quoted.
    ''' </summary>
    Sub GIDER_UYARI_EKLE(ByVal GIDER_ID As Long, ByVal UYARI_SAAT As String, Optional ByVal UYARI_GUN As Long = -1, Optional ByVal UYARI_AY As Long = -1)

        Dim cust_data As String = "INSERT INTO ODEME_UYARILAR (GIDER_ID,UYARI_AY,UYARI_GUN,UYARI_SAAT,UYARI_ID) VALUES (" & GIDER_ID & "," & UYARI_AY & "," & UYARI_GUN & ",'" & SQL_METIN(UYARI_SAAT) & "','" & SelectionLoader.nextİd & "')"

        SQL_KOMUT_CALISTIR(cust_data, False)

    End Sub

    ''' <summary>
    ''' An empty UYARI_SAAT and a zero day or month mean "leave unchanged", so this method cannot
    ''' set a day or month to 0. Every optional clause ends in a comma, and the GIDER_ODEME_KODU
    ''' clause that always follows has none, so the SET list stays valid even when every optional
    ''' clause is skipped.
    ''' </summary>
    Sub GIDER_UYARI_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String, ByVal UYARI_SAAT As String, Optional ByVal UYARI_GUN As Long = 0, Optional ByVal UYARI_AY As Long = 0)

        Dim carpi As String = "UPDATE ODEME_UYARILAR SET "
        If UYARI_SAAT <> "" Then carpi += "UYARI_SAAT='" & SQL_METIN(UYARI_SAAT) & "',"
        If UYARI_GUN <> 0 Then carpi += "UYARI_GUN=" & UYARI_GUN & ","
        If UYARI_AY <> 0 Then carpi += "UYARI_AY=" & UYARI_AY & ","
        carpi += "GIDER_ODEME_KODU='" & SelectionLoader.nextİd & "'"

        ' SORGU_KOLON is pasted in as a raw column name, so it must name a real column of
        ' ODEME_UYARILAR. SORGU_ID is compared as a quoted literal.
        carpi = carpi & " WHERE " & SORGU_KOLON & "='" & SORGU_ID & "'"
        SQL_KOMUT_CALISTIR(carpi, False)

    End Sub

    ''' <summary>
    ''' Deletes a row only if UYARI_ID equals SelectionLoader.nextİd and the given column equals
    ''' SORGUID. Both values are placed unquoted.
    ''' </summary>
    Sub GIDER_UYARI_SIL(ByVal SORGUID As Long, ByVal SORGUKOLON As String)

        Dim cust_data As String = "DELETE FROM ODEME_UYARILAR WHERE UYARI_ID =" & SelectionLoader.nextİd & " AND " & SORGUKOLON & "=" & SORGUID

        SQL_KOMUT_CALISTIR(cust_data, False)

    End Sub

    ''' <summary>
    ''' The type, automatic-payment, warning and status flags are always written. Text fields are
    ''' written only when non-empty, so passing "" keeps the stored value.
    ''' </summary>
    Sub GIDER_KARTI_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal GIDER_KODU As String, ByVal GIDER_ADI As String, ByVal GIDER_TIPI As Byte, ByVal GIDER_OTOMATIKODEME As Boolean, ByVal GIDER_ODEME_ARALIGI As String, ByVal GIDER_UYARI As Boolean, ByVal GIDER_VADETARIHI As String, ByVal GIDER_TUTAR As String, ByVal GIDER_DURUMU As Boolean)

        Dim carpi As String = "UPDATE GIDERLISTESI SET "
        If GIDER_KODU <> "" Then carpi += "GIDER_KODU='" & SQL_METIN(GIDER_KODU) & "',"
        If GIDER_ADI <> "" Then carpi += "GIDER_ADI='" & SQL_METIN(GIDER_ADI) & "',"
        carpi += "GIDER_TIPI='" & GIDER_TIPI & "',"
        carpi += "GIDER_OTOMATIKODEME='" & CInt(GIDER_OTOMATIKODEME) & "',"
        If GIDER_ODEME_ARALIGI <> "" Then carpi += "GIDER_ODEME_ARALIGI='" & SQL_METIN(GIDER_ODEME_ARALIGI) & "',"
        carpi += "GIDER_UYARI='" & CInt(GIDER_UYARI) & "',"
        If GIDER_VADETARIHI <> "" Then carpi += "GIDER_VADETARIHI='" & SQL_METIN(GIDER_VADETARIHI) & "',"
        If GIDER_TUTAR <> "" Then carpi += "GIDER_TUTAR='" & SQL_METIN(FONKSIYON.SAYI_DUZELT(GIDER_TUTAR)) & "',"
        carpi += "GIDER_DURUMU='" & CInt(GIDER_DURUMU) & "',"
        carpi += "GIDER_OTOMATIKODEME_SON_TARIH='" & SelectionLoader.dml & "',"
        carpi += "GIDER_ODEME_ID='" & SelectionLoader.idCount & "',"
        ' Assigning the column to itself leaves GIDER_ODEME_SIRA_ID unchanged.
        carpi += "GIDER_ODEME_SIRA_ID=GIDER_ODEME_SIRA_ID,"
        carpi = carpi & "KAYIT_TARIHI='" & CStr(Now.Date) & " " & Now.ToLongTimeString & "',"
        carpi += "GIDER_ID_ODEME='" & SelectionLoader.dms & "',"
        carpi += "GIDER_ODEME_KODU='" & SelectionLoader.nextİd & "'"

        carpi = carpi & " WHERE " & SORGUKOLON & "='" & SORGU_ID & "'"
        SQL_KOMUT_CALISTIR(carpi, False)

    End Sub


    ''' <summary>
    ''' Same pattern as GIDER_KARTI_GUNCELLE on GIDERODEMELER: empty strings and a GIDER_ID of 0 are
    ''' skipped, and the SelectionLoader columns and KAYIT_TARIHI are always rewritten.
    ''' </summary>
    Sub GIDER_HAREKET_GUNCELLE(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String, ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEMTURU As String, ByVal TUTAR As String, ByVal ACIKLAMA As String, ByVal GIDER_ID As Integer, ByVal GIDER_KODU As String, ByVal GIDER_ADI As String)

        Dim carpi As String = "UPDATE GIDERODEMELER SET "
        If TARIH <> "" Then carpi += "TARIH='" & SQL_METIN(TARIH) & "',"
        If ISLEMNO <> "" Then carpi += "ISLEMNO='" & SQL_METIN(ISLEMNO) & "',"
        If ISLEMTURU <> "" Then carpi += "ISLEMTURU='" & SQL_METIN(ISLEMTURU) & "',"
        If TUTAR <> "" Then carpi += "TUTAR='" & SQL_METIN(FONKSIYON.SAYI_DUZELT(TUTAR)) & "',"
        If ACIKLAMA <> "" Then carpi += "ACIKLAMA='" & SQL_METIN(ACIKLAMA) & "',"
        If GIDER_ID <> 0 Then carpi += "GIDER_ID='" & GIDER_ID & "',"
        If GIDER_KODU <> "" Then carpi += "GIDER_KODU='" & SQL_METIN(GIDER_KODU) & "',"
        If GIDER_ADI <> "" Then carpi += "GIDER_ADI='" & SQL_METIN(GIDER_ADI) & "',"
        carpi += "GIDER_OTOMATIKODEME_SON_TARIH='" & SelectionLoader.dml & "',"
        carpi += "GIDER_ODEME_ID='" & SelectionLoader.idCount & "',"
        carpi += "GIDER_ODEME_SIRA_ID=GIDER_ODEME_SIRA_ID,"
        carpi = carpi & "KAYIT_TARIHI='" & CStr(Now.Date) & " " & Now.ToLongTimeString & "',"
        carpi += "GIDER_ID_ODEME='" & SelectionLoader.dms & "',"
        carpi += "GIDER_ODEME_KODU='" & SelectionLoader.nextİd & "'"

        carpi = carpi & " WHERE " & SORGU_KOLON & "='" & SORGU_ID & "'"
        SQL_KOMUT_CALISTIR(carpi, False)

    End Sub

    ''' <summary>
    ''' A row matches only when GIDER_ODEME_KODU equals SelectionLoader.nextİd and the given column
    ''' equals SORGU_ID.
    ''' </summary>
    Sub GIDER_HAREKET_SIL(ByVal SORGU_ID As Long, ByVal SORGU_KOLON As String)
        Dim cust_data As String = "DELETE FROM GIDERODEMELER WHERE GIDER_ODEME_KODU =" & SelectionLoader.nextİd & " AND " & SORGU_KOLON & "=" & SORGU_ID
        SQL_KOMUT_CALISTIR(cust_data, False)
    End Sub


    ''' <summary>
    ''' Inserts one payment movement for an expense; TUTAR first goes through FONKSIYON.SAYI_DUZELT
    ''' and is then quote-escaped.
    ''' </summary>
    Sub GIDER_HAREKET_EKLE(ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEMTURU As String, ByVal TUTAR As String, ByVal ACIKLAMA As String, ByVal GIDER_ID As Integer, ByVal GIDER_KODU As String, ByVal GIDER_ADI As String)

        Dim cust_data As String = "INSERT INTO GIDERODEMELER (TARIH,ISLEMNO,ISLEMTURU,TUTAR,ACIKLAMA,GIDER_ID,GIDER_KODU,GIDER_ADI,GIDER_ID_ODEME,GIDER_ODEME_ID_ODEME,GIDER_ODEME_ID,GIDER_ODEME_SIRA_ID,GIDER_ODEME_KODU) VALUES ('" & SQL_METIN(TARIH) & "','" & SQL_METIN(ISLEMNO) & "','" & SQL_METIN(ISLEMTURU) & "','" & SQL_METIN(FONKSIYON.SAYI_DUZELT(TUTAR)) & "','" & SQL_METIN(ACIKLAMA) & "','" & CInt(GIDER_ID) & "','" & SQL_METIN(GIDER_KODU) & "','" & SQL_METIN(GIDER_ADI) & "','" & SelectionLoader.dms & "','" & SelectionLoader.dml & "','" & SelectionLoader.idCount & "','" & CInt(SelectionLoader.dob) & "','" & SelectionLoader.nextİd & "')"
        SQL_KOMUT_CALISTIR(cust_data, False)

    End Sub

    ''' <summary>
    ''' Removes expense cards with the same two-condition match used by GIDER_HAREKET_SIL. Payment
    ''' rows and warnings tied to the card are not touched here.
    ''' </summary>
    Sub GIDER_KARTI_SIL(ByVal SORGU_ID As Long, ByVal SORGUKOLON As String)
        Dim cust_data As String = "DELETE FROM GIDERLISTESI WHERE GIDER_ODEME_KODU =" & SelectionLoader.nextİd & " AND " & SORGUKOLON & "=" & SORGU_ID
        SQL_KOMUT_CALISTIR(cust_data, False)
    End Sub


End Class
End Namespace
