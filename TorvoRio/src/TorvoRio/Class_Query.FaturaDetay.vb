' Builds filtered SQL text for invoice listing queries, passes it to BASLA and returns the DataSet
' that BASLA yields. Each query method collects conditions in three string buffers: date and
' customer, invoice number/type/status, and VAT/description (the report method also puts amounts
' there). The second and third buffers are wrapped in parentheses and joined with AND after a base
' query. Text values are embedded as quoted literals with single quotes doubled, while the
' customer id goes through CariIdSayisi so it can be embedded unquoted. GRUPLA always follows the
' conditions; only the listing method then adds an ORDER BY.
Imports System.Data
Imports System.Data.OleDb
Imports System.Globalization
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Class_Query

    ''' <summary>
    ''' Filters the invoice list. An empty argument means that filter is skipped, except the dates,
    ''' which fall back to fixed bounds so the date range is always emitted. Example: with only
    ''' FATURA_NO = A1 and KDV = 18, the WHERE part becomes TARIH BETWEEN '&lt;far past&gt;' AND
    ''' '&lt;far future&gt;' AND (FATURA_NO = 'A1') AND (KDV = '18'), followed by GRUPLA and the
    ''' selected ORDER BY.
    ''' </summary>
    Public Function FATURA_LISTESI_DETAYLI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal FATURA_NO As String, ByVal FATURA_TURU As String,
                               ByVal FATURA_DURUMU As String, ByVal CARI_ID As String, ByVal KDV As String, ByVal ACIKLAMA As String) As DataSet


        Dim query_sonuc As New DataSet
        Dim Sorgu As String = SORGULAR.FATURA_LISTESI
        'TARIH kısmı
        If ILK_TARIH <> "" Then
            ' Day strings are widened to full-day bounds: the start gets midnight and the end gets
            ' the last second, so rows stamped at any time on the end day still fall inside
            ' BETWEEN.
            ILK_TARIH = ILK_TARIH & " 00:00:00"
        Else
            ' An empty date becomes a fixed far-past literal here, or a far-future one below, so
            ' the date condition is always present and WHERE always has a predicate.
            ILK_TARIH = "01.01.1900"
        End If
        If SON_TARIH <> "" Then
            SON_TARIH = SON_TARIH & " 23:59:59"
        Else
            SON_TARIH = "31.12.2050"
        End If
        Dim Sql_Tarih As String = Nothing
        Dim Sql_Fatura_No As String = Nothing
        Dim Sql_Aciklama As String = Nothing
        If ILK_TARIH <> "" And SON_TARIH <> "" Then
            If Sql_Tarih <> "" Then
                ' Doubling single quotes keeps a quote inside a value from ending the SQL literal,
                ' e.g. O'Brien is written as 'O''Brien'.
                Sql_Tarih = Sql_Tarih & " AND TARIH BETWEEN '" & ILK_TARIH.Replace("'", "''") & "' AND '" & SON_TARIH.Replace("'", "''") & "'"
            Else
                Sql_Tarih = Sql_Tarih & "TARIH BETWEEN '" & ILK_TARIH.Replace("'", "''") & "' AND '" & SON_TARIH.Replace("'", "''") & "'"
            End If
        End If
        If CARI_ID <> "" Then
            ' CARI_ID is inserted without quotes, so it is first reduced to a plain integer;
            ' non-numeric input throws here, before any query runs.
            Dim Cari_Id_Degeri As String = CariIdSayisi(CARI_ID)
            If Sql_Tarih <> "" Then
                Sql_Tarih = Sql_Tarih & " AND CARI_ID = " & Cari_Id_Degeri
            Else
                Sql_Tarih = Sql_Tarih & "CARI_ID = " & Cari_Id_Degeri
            End If
        End If
        ' Invoice number, type and status gather in their own buffer, joined by AND, so they can
        ' be added later as one parenthesised group.
        If FATURA_NO <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_NO = '" & FATURA_NO.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_NO = '" & FATURA_NO.Replace("'", "''") & "'"
            End If
        End If
        If FATURA_TURU <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_TURU = '" & FATURA_TURU.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_TURU = '" & FATURA_TURU.Replace("'", "''") & "'"
            End If
        End If
        If FATURA_DURUMU <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_DURUMU = '" & FATURA_DURUMU.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_DURUMU = '" & FATURA_DURUMU.Replace("'", "''") & "'"
            End If
        End If
        ' VAT and description form the third buffer; both use equality, so a description must
        ' match exactly, not as a substring.
        If KDV <> "" Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND KDV = '" & KDV.Replace("'", "''") & "'"
            Else
                Sql_Aciklama = Sql_Aciklama & "KDV = '" & KDV.Replace("'", "''") & "'"
            End If
        End If
        If ACIKLAMA <> "" Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND ACIKLAMA = '" & ACIKLAMA.Replace("'", "''") & "'"
            Else
                Sql_Aciklama = Sql_Aciklama & "ACIKLAMA = '" & ACIKLAMA.Replace("'", "''") & "'"
            End If
        End If
        ' Each non-empty group is appended in parentheses after the date/customer conditions,
        ' joined with AND; an empty group adds nothing.
        If Sql_Fatura_No <> "" Then
            If Sql_Tarih = "" Then
                Sql_Tarih = Sql_Tarih & "(" & Sql_Fatura_No & ")"
            Else
                Sql_Tarih = Sql_Tarih & " AND (" & Sql_Fatura_No & ")"
            End If
        End If
        If Sql_Aciklama <> "" Then
            If Sql_Tarih = "" Then
                Sql_Tarih = Sql_Tarih & "(" & Sql_Aciklama & ")"
            Else
                Sql_Tarih = Sql_Tarih & " AND (" & Sql_Aciklama & ")"
            End If
        End If
        ' The base query from SORGULAR.FATURA_LISTESI is prefixed here, so it must end where a
        ' WHERE clause can follow; GRUPLA goes right after the conditions and before any ORDER BY.
        Sql_Tarih = Sorgu & " WHERE " & Sql_Tarih
        Sql_Tarih = Sql_Tarih & GRUPLA

        ' The sort order comes from the shared FATURA___FATURA_HAREKET_SECILEN_SIRALAMA setting
        ' rather than a parameter; a value matching none of these cases leaves the query without
        ' an ORDER BY.
        Select Case FATURA___FATURA_HAREKET_SECILEN_SIRALAMA
            Case FATURA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_ID ASC"
            Case FATURA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_ID DESC"
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_A_Z
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_TURU ASC"
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_Z_A
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_TURU DESC"
            Case FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_A_Z
                Sql_Tarih = Sql_Tarih & " ORDER BY CARI_ISMI ASC"
            Case FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_Z_A
                Sql_Tarih = Sql_Tarih & " ORDER BY CARI_ISMI DESC"
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_A_Z
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_DURUMU ASC"
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_Z_A
                Sql_Tarih = Sql_Tarih & " ORDER BY FATURA_DURUMU DESC"
            Case FATURA_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
                Sql_Tarih = Sql_Tarih & " ORDER BY GENEL_TOPLAM DESC"
            Case FATURA_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR
                Sql_Tarih = Sql_Tarih & " ORDER BY GENEL_TOPLAM ASC"

        End Select
        ' BASLA receives the finished SQL text and its DataSet replaces the one created at the
        ' top.
        query_sonuc = BASLA(Sql_Tarih)
        Return query_sonuc
    End Function


    ''' <summary>
    ''' Report form of the invoice query. It adds a due-date range and an amount range to the same
    ''' filters, uses RAPORLAR.FATURA_HAREKET_LISTESI_YAZICI as the base and applies no ORDER BY.
    ''' Both amount arguments must convert with CDec; an empty string throws InvalidCastException.
    ''' </summary>
    Public Function RAPOR_FATURA_HAREKETLER_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal VADE_TARIH_1 As String, ByVal VADE_TARIH_2 As String, ByVal CARI_ID As String,
ByVal FATURA_TURU As String, ByVal FATURA_NO As String, ByVal FATURA_DURUMU As String, ByVal FATURA_KDV As String, ByVal ACIKLAMA As String, ByVal KUCUK_TUTAR As String, ByVal BUYUK_TUTAR As String) As DataSet
        Dim SORGUSU As String = RAPORLAR.FATURA_HAREKET_LISTESI_YAZICI
        'TARIH kısmı
        If ILK_TARIH <> "" Then
            ILK_TARIH = ILK_TARIH & " 00:00:00"
        Else
            ILK_TARIH = "01.01.1900"
        End If
        If SON_TARIH <> "" Then
            SON_TARIH = SON_TARIH & " 23:59:59"
        Else
            SON_TARIH = "31.12.2050"
        End If
        '-------------------------VADE TARIHI----------------------------
        If VADE_TARIH_1 <> "" Then
            ' Due dates get the same full-day widening and fixed fallbacks as the invoice dates,
            ' so both range conditions are always emitted.
            VADE_TARIH_1 = VADE_TARIH_1 & " 00:00:00"
        Else
            VADE_TARIH_1 = "01.01.1900"
        End If
        If VADE_TARIH_2 <> "" Then
            VADE_TARIH_2 = VADE_TARIH_2 & " 23:59:59"
        Else
            VADE_TARIH_2 = "31.12.2050"
        End If

        Dim query_sonuc As New DataSet
        Dim Sql_Tarih As String = Nothing
        Dim Sql_Fatura_No As String = Nothing
        Dim Sql_Aciklama As String = Nothing

        If Sql_Tarih <> "" Then
            Sql_Tarih = Sql_Tarih & " AND TARIH BETWEEN '" & ILK_TARIH.Replace("'", "''") & "' AND '" & SON_TARIH.Replace("'", "''") & "'"
        Else
            Sql_Tarih = Sql_Tarih & "TARIH BETWEEN '" & ILK_TARIH.Replace("'", "''") & "' AND '" & SON_TARIH.Replace("'", "''") & "'"
        End If

        If Sql_Tarih <> "" Then
            ' The due-date range is ANDed onto the invoice date range, so a row needs both TARIH
            ' and VADE_TARIHI inside their ranges; a null VADE_TARIHI fails BETWEEN.
            Sql_Tarih = Sql_Tarih & " AND VADE_TARIHI BETWEEN '" & VADE_TARIH_1.Replace("'", "''") & "' AND '" & VADE_TARIH_2.Replace("'", "''") & "'"
        Else
            Sql_Tarih = Sql_Tarih & "VADE_TARIHI BETWEEN '" & VADE_TARIH_1.Replace("'", "''") & "' AND '" & VADE_TARIH_2.Replace("'", "''") & "'"
        End If

        If CARI_ID <> "" Then
            Dim Cari_Id_Degeri As String = CariIdSayisi(CARI_ID)
            If Sql_Tarih <> "" Then
                Sql_Tarih = Sql_Tarih & " AND CARI_ID = " & Cari_Id_Degeri
            Else
                Sql_Tarih = Sql_Tarih & "CARI_ID = " & Cari_Id_Degeri
            End If
        End If
        If FATURA_TURU <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_TURU = '" & FATURA_TURU.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_TURU = '" & FATURA_TURU.Replace("'", "''") & "'"
            End If
        End If
        If FATURA_NO <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_NO = '" & FATURA_NO.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_NO = '" & FATURA_NO.Replace("'", "''") & "'"
            End If
        End If
        If FATURA_DURUMU <> "" Then
            If Sql_Fatura_No <> "" Then
                Sql_Fatura_No = Sql_Fatura_No & " AND FATURA_DURUMU = '" & FATURA_DURUMU.Replace("'", "''") & "'"
            Else
                Sql_Fatura_No = Sql_Fatura_No & "FATURA_DURUMU = '" & FATURA_DURUMU.Replace("'", "''") & "'"
            End If
        End If
        If FATURA_KDV <> "" Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND KDV = '" & FATURA_KDV.Replace("'", "''") & "'"
            Else
                Sql_Aciklama = Sql_Aciklama & "KDV = '" & FATURA_KDV.Replace("'", "''") & "'"
            End If
        End If
        If ACIKLAMA <> "" Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND ACIKLAMA = '" & ACIKLAMA.Replace("'", "''") & "'"
            Else
                Sql_Aciklama = Sql_Aciklama & "ACIKLAMA = '" & ACIKLAMA.Replace("'", "''") & "'"
            End If
        End If

        ' The amount filter depends on which bounds are positive: both gives BETWEEN, only the
        ' upper gives <=, and only the lower gives BETWEEN lower AND 999999999999. Both zero, or
        ' either negative, adds no amount filter. Example: 100 and 0 gives GENEL_TOPLAM BETWEEN
        ' <SAYI_DUZELT of 100> AND 999999999999. CDec reads the current culture, while the
        ' embedded text comes from nextVersion.SAYI_DUZELT.
        If CDec(KUCUK_TUTAR) > 0 And CDec(BUYUK_TUTAR) > 0 Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND GENEL_TOPLAM BETWEEN " & nextVersion.SAYI_DUZELT(KUCUK_TUTAR) & " AND " & nextVersion.SAYI_DUZELT(BUYUK_TUTAR) & " "
            Else
                Sql_Aciklama = Sql_Aciklama & "GENEL_TOPLAM BETWEEN " & nextVersion.SAYI_DUZELT(KUCUK_TUTAR) & " AND " & nextVersion.SAYI_DUZELT(BUYUK_TUTAR) & " "
            End If
        ElseIf CDec(KUCUK_TUTAR) = 0 And CDec(BUYUK_TUTAR) > 0 Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND GENEL_TOPLAM <= " & nextVersion.SAYI_DUZELT(BUYUK_TUTAR) & " "
            Else
                Sql_Aciklama = Sql_Aciklama & "GENEL_TOPLAM <= " & nextVersion.SAYI_DUZELT(BUYUK_TUTAR) & " "
            End If
        ElseIf CDec(KUCUK_TUTAR) > 0 And CDec(BUYUK_TUTAR) = 0 Then
            If Sql_Aciklama <> "" Then
                Sql_Aciklama = Sql_Aciklama & " AND GENEL_TOPLAM BETWEEN " & nextVersion.SAYI_DUZELT(KUCUK_TUTAR) & " AND 999999999999 "
            Else
                Sql_Aciklama = Sql_Aciklama & "GENEL_TOPLAM BETWEEN " & nextVersion.SAYI_DUZELT(KUCUK_TUTAR) & " AND 999999999999 "
            End If
        End If

        If Sql_Fatura_No <> "" Then
            If Sql_Tarih = "" Then
                Sql_Tarih = Sql_Tarih & "(" & Sql_Fatura_No & ")"
            Else
                Sql_Tarih = Sql_Tarih & " AND (" & Sql_Fatura_No & ")"
            End If
        End If
        If Sql_Aciklama <> "" Then
            If Sql_Tarih = "" Then
                Sql_Tarih = Sql_Tarih & "(" & Sql_Aciklama & ")"
            Else
                Sql_Tarih = Sql_Tarih & " AND (" & Sql_Aciklama & ")"
            End If
        End If

        ' "1 = 1" gives WHERE a predicate when no filter text exists; GRUPLA is appended in both
        ' branches, before the base query is prefixed.
        If Sql_Tarih = "" Then
            Sql_Tarih = Sql_Tarih & "1 = 1" & GRUPLA
        Else
            Sql_Tarih = Sql_Tarih & GRUPLA
        End If

        Sql_Tarih = SORGUSU & " WHERE " & Sql_Tarih
        query_sonuc = BASLA(Sql_Tarih)
        Return query_sonuc
    End Function

    ''' <summary>
    ''' Trims CARI_ID, parses it as a whole number with the invariant culture and prints it back the
    ''' same way, so the result holds only an optional minus sign and digits, e.g. " 0042 " becomes
    ''' 42. Invalid text throws FormatException, and values outside the Long range throw
    ''' OverflowException.
    ''' </summary>
    Private Shared Function CariIdSayisi(ByVal CARI_ID As String) As String
        Return Long.Parse(CARI_ID.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function
End Class
End Namespace
