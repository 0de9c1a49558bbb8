' Shared helpers for the program's Windows Forms screens. They enable or disable a form's
' controls, filter key presses in number boxes, build EAN-13 and EAN-8 codes with their check
' digit, and format numbers and convert between percentages and amounts. Other helpers turn an
' amount into words, prepare SQL literals, and move list items to and from text files. Values
' mostly arrive as text from controls and go back out as text in a control or a return value. The
' barcode methods write into the caller's TextBox and then reset the shared URETILENBARKOD value.
' FORMATLA's output depends on the AYAR decimal settings and the current culture.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DC
Imports ElleFen
Namespace TorvoRio
Partial Public Class Class1
    Private registryAnahtari As Microsoft.Win32.RegistryKey
    Private bayrakBir As Boolean
    Private bayrakIki As Boolean
    ''' <summary>
    ''' Backing field for URETILENBARKOD; each barcode method resets it after writing its code.
    ''' </summary>
    Private mUretilenBarkod As String

    Public Sub COMBOBOX_OZEL_BACKCOLOR_SIFIRLA(ByVal FRM As Form)
        Dim x As DC_COMBO
        Dim t, ozeltag As Integer
        x = New DC_COMBO

        t = FRM.Controls.Count - 1
        For ozeltag = 0 To t
        Next
    End Sub

    ''' <summary>
    ''' Only the form's top-level controls are visited; controls inside containers are disabled
    ''' through their disabled parent rather than one by one. The 0 converts to False.
    ''' </summary>
    Public Sub TUM_OBJELER_ENABLE_KAPAT(ByVal FRMX As Form)
        For Each aractoolstrip As Control In FRMX.Controls
            aractoolstrip.Enabled = 0
        Next

    End Sub

    ''' <summary>
    ''' Mirror of TUM_OBJELER_ENABLE_KAPAT; the 1 converts to True, so each top-level control is
    ''' enabled again.
    ''' </summary>
    Public Sub TUM_OBJELER_ENABLE_AC(ByVal FRMX As Form)
        For Each aractoolstrip As Control In FRMX.Controls
            aractoolstrip.Enabled = 1
        Next

    End Sub

    Public Function C_TEXT(ByVal TTX As String) As String

        Dim textten As String

        textten = TTX

        ' Comparing a String with Nothing also matches an empty string, so both null and empty
        ' input give the text "0".
        If textten = Nothing Then Return 0

        Dim m As Match
        m = Regex.Match(textten, "^\d+(?:\.\d+)?$")

        ' Plain unsigned numbers such as "12" or "12.50" come back untouched. Any other text loses
        ' its apostrophes and has spaces turned into underscores, so "Bob's Shop" becomes
        ' "Bobs_Shop".
        If m.Success = True Then Return textten

        textten = Replace(textten, ChrW(39), "")
        textten = Replace(textten, " ", "_")

        Return textten

    End Function


    ''' <summary>
    ''' Adds column COLUM over every row and writes the sum back through the ByRef TT as text. Each
    ''' cell goes through CInt, so 2.5 counts as 2 (banker's rounding), and a cell holding Nothing
    ''' counts as 0.
    ''' </summary>
    Public Sub LISTE_TOPLA(ByRef DG As DataGridView, ByRef TT As String, ByRef COLUM As Integer)


        Dim xy, Wx As Integer
        Dim Toplam As Integer

        Wx = DG.Rows.Count - 1
        For xy = 0 To Wx
            Toplam = Toplam + CInt(DG.Rows(xy).Cells(COLUM).Value)
        Next

        TT = Toplam

    End Sub

    Public Sub TUM_NESNELER_NUMERICFORMAT(ByVal Frmm As Form)

    End Sub
    Public Sub SADECE_RAKAM(ByVal TTX As Object, ByVal SENDER As Object, ByVal e As KeyPressEventArgs)

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' And binds tighter than Or, so the first line is the digit test (ASCII 48 to 57) and the
        ' other two add backspace and comma. Only these keys leave the method with the key
        ' unchanged.
        If KeyAscii < 48 = False And KeyAscii > 57 = False _
           Or e.KeyChar = ControlChars.Back _
           Or e.KeyChar = ","c Then Exit Sub
        e.KeyChar = Chr(0) 'bu kod 0 rakamý ascii kod olan 0 ile deðiþtiriyor.

    End Sub

    Public Sub FORMATLI_TEXT(ByVal TTX As TextBox, ByVal SENDER As Object, ByVal e As KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' A second space is refused: once the text already holds a space, a typed space becomes
        ' Chr(0). It then no longer matches the space test on the next line and is blanked again,
        ' so with text "12 3" another space is swallowed.
        If InStr(TTX.Text, " ") <> 0 Then If e.KeyChar = " "c Then e.KeyChar = Chr(0) 'bu kod 0 rakamý ascii kod olan 0 ile deðiþtiriyor.

        ' Allowed keys are digits, backspace, minus and the first space.
        If e.KeyChar = " "c Or KeyAscii < 48 = False And KeyAscii > 57 = False _
           Or e.KeyChar = ControlChars.Back _
           Or e.KeyChar = "-"c Then Exit Sub
        e.KeyChar = Chr(0) 'bu kod 0 rakamý ascii kod olan 0 ile deðiþtiriyor.

    End Sub

    Public Property URETILENBARKOD() As String
        Get
            Return mUretilenBarkod
        End Get
        Set(ByVal value As String)
            mUretilenBarkod = value
        End Set
    End Property
    Public Sub EAN13_TERAZI_URET(ByVal Text3 As TextBox)
        ' Without a configured scale flag code nothing is written to the box.
        If AYAR.STOK_TERAZI_BAYRAK_KODU = "" Then Exit Sub

        Dim SD As String = String.Empty
        Dim xx As Integer = 0

        Dim XTIPI As String = String.Empty
        Dim yy As Integer
        ' TERAZI_SON_NUMARA must convert to an Integer, or CInt throws. Its digit count then picks
        ' the format pattern; lengths outside 6 to 9 keep the initial XTIPI.
        xx = CInt(TERAZI_SON_NUMARA)

        yy = Len(xx.ToString)
        Select Case yy
            Case Is = 6 : XTIPI = ""
            Case Is = 7 : XTIPI = ""
            Case Is = 8 : XTIPI = ""
            Case Is = 9 : XTIPI = ""
        End Select

        SD = String.Format(XTIPI & "", xx)

        ' The box receives the flag code followed by the formatted number.
        Text3.Text = AYAR.STOK_TERAZI_BAYRAK_KODU & SD

        URETILENBARKOD = ""

    End Sub

    Public Sub EAN13_URET(ByVal Text3 As TextBox, Optional ByRef ILKUCHANE As String = Nothing, Optional ByVal FIRMAKODU As String = Nothing)

        Text3.Text = String.Empty

        Dim SD, ST, STT As String
        Dim X, Y, Z As Integer
        Dim Rnd As System.Random
        Dim CO As Object

        Rnd = New System.Random
        ' ILKUCHANE and FIRMAKODU together must be shorter than 13 characters. The loop appends at
        ' least once before testing, so otherwise the length never equals 13 and it does not end.
        CO = ILKUCHANE & FIRMAKODU

        Do
            ' Next's upper bound is exclusive, so each appended digit is 0 to 8.
            CO = CO & Rnd.Next(0, 9)
        Loop Until Len(CStr(CO)) = 13

        ' Only the first 12 characters are kept; the 13th position is replaced by the computed
        ' check digit.
        ST = Mid(CO, 1, 12)
        ' X sums the digits in even positions (2, 4, ..., 12), which are weighted by 3, and Y sums
        ' the odd positions. For "400638133393", X = 23 and Y = 20, so Z = 69 and STT = "89".
        X = CInt(Mid(ST, 2, 1)) + CInt(Mid(ST, 4, 1)) + CInt(Mid(ST, 6, 1)) + CInt(Mid(ST, 8, 1)) + CInt(Mid(ST, 10, 1)) + CInt(Mid(ST, 12, 1))
        Y = CInt(Mid(ST, 1, 1)) + CInt(Mid(ST, 3, 1)) + CInt(Mid(ST, 5, 1)) + CInt(Mid(ST, 7, 1)) + CInt(Mid(ST, 9, 1)) + CInt(Mid(ST, 11, 1))

        Z = X * 3
        STT = Val(Z) + Val(Y)

        If Mid(STT, Right(Len(STT), 1)) = "" Then
            SD = ""
        Else
            ' Right(Len(STT), 1) gives the position of STT's last character, so this reads its
            ' last digit. Mod 10 turns a last digit of 0 into a check digit of 0 rather than 10.
            ' "89" gives (10 - 9) Mod 10 = 1, so the code is "4006381333931".
            SD = (Val(10) - Val(Mid(STT, Right(Len(STT), 1), 1))) Mod 10
        End If

        Text3.Text = ST & SD

        URETILENBARKOD = ""
    End Sub

    Public Sub EAN8_URET(ByVal Text3 As TextBox, Optional ByRef ILKUCHANE As String = Nothing)

        Text3.Text = String.Empty

        Dim SD, ST, STT As String
        Dim X, Y As Integer
        Dim Rnd As System.Random
        Dim CO As Object

        Rnd = New System.Random
        ' ILKUCHANE must be shorter than 8 characters, for the same reason as in EAN13_URET.
        CO = ILKUCHANE

        Do
            CO = CO & Rnd.Next(0, 9)
        Loop Until Len(CStr(CO)) = 8

        ST = Mid(CO, 1, 7)

        ' EAN-8 weights the odd positions 1, 3, 5 and 7 by 3. For "9638507", X = 24 and Y = 14,
        ' STT = "86" and the check digit is 4, giving "96385074".
        X = CInt(Val(Mid(ST, 1, 1)) + Val(Mid(ST, 3, 1)) + Val(Mid(ST, 5, 1)) + Val(Mid(ST, 7, 1)))
        Y = CInt(Val(Mid(ST, 2, 1)) + Val(Mid(ST, 4, 1)) + Val(Mid(ST, 6, 1)))

        STT = Val(X * 3) + Val(Y)

        If Mid(STT, Right(Len(STT), 1)) = "" Then
            SD = ""
        Else
            SD = (Val(10) - Val(Mid(STT, Right(Len(STT), 1), 1))) Mod 10
        End If

        Text3.Text = ST & SD

        URETILENBARKOD = ""
    End Sub

    ''' <summary>
    ''' Event handler that paints the sender light yellow; Nesne_RenkSifirla puts white back. The
    ''' sender must be a Control, or CType throws.
    ''' </summary>
    Private Sub Nesne_RenkVer(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, Control).BackColor = Color.LightYellow
    End Sub

    Private Sub Nesne_RenkSifirla(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, Control).BackColor = Color.White
    End Sub

    Public Function COMBO_METIN_LISTEDE_VAR_YOK(ByVal COMBO As ComboBox) As Boolean
        Dim metin, metty As String
        Dim its, I As Integer
        ' Only the typed text is trimmed, not the items. So "  abc " matches an item "ABC" but not
        ' an item " abc".
        metin = UCase(Trim(COMBO.Text))
        its = COMBO.Items.Count - 1

        For I = 0 To its

            metty = UCase(CStr(COMBO.Items(I)))

            If (metin = metty) Then
                Return True
            End If
        Next

        ' A text that matches no item is cleared before False is returned.
        COMBO.Text = String.Empty
        Return False


    End Function

    Public Sub PROGRAMI_KAPAT()

        Try

            Dim CX As Integer
            CX = My.Application.OpenForms.Count - 1

            ' The loop runs backwards because Close removes a form from OpenForms and shifts the
            ' later indexes. This instance is left open. Any exception ends the loop silently.
            For X As Integer = CX To 0 Step -1
                If (My.Application.OpenForms(X) Is Me) = False Then
                    My.Application.OpenForms(X).Close()
                End If

            Next

        Catch ex As Exception
        End Try

    End Sub


    Public Sub AKTIF_CALISMA_YILI_DENETLE()

        Dim I As Integer
        Dim J As Integer

        For I = 0 To Application.OpenForms.Count - 1

            For J = 0 To Application.OpenForms(I).Controls.Count - 1

                ' Only top-level controls with exactly this name are found. They turn light red
                ' only while TEKKULLANICI_KILIDI_ISLEMDE is True, and nothing here restores the
                ' colour.
                If Application.OpenForms(I).Controls(J).Name = "____SISTEMLI" Then

                    If TEKKULLANICI_KILIDI_ISLEMDE = True Then
                        Application.OpenForms(I).Controls(J).BackColor = Color.FromArgb(255, 192, 192)
                    End If

                End If
            Next
        Next

    End Sub


    Public Sub Textboxtan_Listeye(ByVal Listbox1 As ListBox, ByVal TextBox1 As TextBox)

        Dim ylmaz As ListBox.ObjectCollection
        Dim metin As String
        Dim ayr(0) As Char

        ylmaz = Listbox1.Items
        metin = TextBox1.Text

        ayr(0) = ChrW(44)
        ' The text is split at commas without trimming, so "a, b" adds "a" and " b". An empty box
        ' adds one empty item.
        ylmaz.AddRange(metin.Split(ayr))

    End Sub


    Private Sub COMBO_METNE_GORE_SEC(ByRef CMB As ComboBox, ByRef TXT As String)
        Dim SAY As Integer = 0
        Dim intItemFound As Boolean = False

        For SAY = 0 To CMB.Items.Count - 1

            ' The loop stops at the first equal item; TXT is added only when none was found.
            If CMB.Items(SAY) = TXT Then

                intItemFound = True
                Exit For
            End If
        Next

        If intItemFound = False Then
            Dim EKLENEN As Integer = CMB.Items.Add(TXT)
        End If

    End Sub


    Public Function SISTEMATIK_URET(ByVal DEGER As String) As String

        Dim SONUC As String = String.Empty
        Dim yy As Integer = 0
        Dim XTIPI As String = String.Empty
        ' CInt drops leading zeros and throws on non-numeric text, so "0042" is handled as 42. Its
        ' digit count (2) chooses the format pattern.
        yy = CInt(DEGER)

        Dim uzunluk As Integer = Len(yy.ToString)

        Select Case uzunluk
            Case Is = 1 : XTIPI = ""
            Case Is = 2 : XTIPI = ""
            Case Is = 3 : XTIPI = ""
            Case Is = 4 : XTIPI = ""
            Case Is = 5 : XTIPI = ""
            Case Is = 6 : XTIPI = ""
            Case Is = 7 : XTIPI = ""
            Case Is = 8 : XTIPI = ""
            Case Is = 9 : XTIPI = ""
        End Select

        SONUC = String.Format(XTIPI & "", yy)
        Return SONUC

    End Function

    Public Function TURKCE_KARAKTER_CEVIR(ByVal METIN As String) As String
        Return METIN
    End Function

    Function yaziyaCevir(ByVal tutar As Decimal) As String

        ' The amount is rounded to two decimals. The decimal point becomes a comma, so the text
        ' splits into whole part and kuruş at that comma.
        Dim Yuz As String = tutar.ToString("0.00").Replace("."c, ","c)
        Dim Lira As String = Yuz.Substring(0, Yuz.IndexOf(","c))
        Dim Kurus As String = Yuz.Substring(Yuz.IndexOf(","c) + 1, 2)
        Dim Yazi As String = ""

        ' Array'ler
        Dim Birler As String() = {"", "", "", "", "", "", "", "", "", ""}
        Dim Onlar As String() = {"", "", "", "", "", "", "", "", "", ""}
        Dim Binler As String() = {"", "", "", "", "", ""}

        Dim GrupSayisi As Integer = 6
        ' The whole part is padded to 18 digits, six groups of three from the highest. For 1234.50
        ' the groups are 000, 000, 000, 000, 001 and 234, and the kuruş digits are 5 and 0. A
        ' minus sign would reach Convert.ToInt32 and throw, so the amount must be non-negative and
        ' below 10^18.
        Lira = Lira.PadLeft(GrupSayisi * 3, "0"c)

        Dim Grup As String
        Dim Uzunluk As Integer

        For i As Integer = 0 To GrupSayisi * 3 - 1 Step 3
            Grup = ""
            If Lira.Substring(i, 1) <> "" Then Grup = Grup & Birler(Convert.ToInt32(Lira.Substring(i, 1))) & ""
            If Grup = "" Then Grup = ""
            Grup = Grup & Onlar(Convert.ToInt32(Lira.Substring(i + 1, 1)))
            Grup = Grup & Birler(Convert.ToInt32(Lira.Substring(i + 2, 1)))
            ' A group's scale word, chosen by its index i / 3, is added only when the group
            ' produced some words, so all-zero groups add nothing.
            If Grup <> "" Then Grup = Grup & Binler(CInt(i / 3))
            If Grup = "" Then Grup = ""
            Yazi = Yazi & Grup
        Next

        If Yazi <> "" Then Yazi = Yazi & ""
        Uzunluk = Len(Yazi)

        If Kurus.Substring(0, 1) <> "" Then Yazi = Yazi & Onlar(Convert.ToInt32(Kurus.Substring(0, 1)))
        If Kurus.Substring(1, 1) <> "" Then Yazi = Yazi & Birler(Convert.ToInt32(Kurus.Substring(1, 1)))

        ' The text grew past Uzunluk only if kuruş words were added, which decides the closing
        ' suffix.
        If Len(Yazi) > Uzunluk Then
            Yazi = Yazi & ""
        Else
            Yazi = Yazi & ""
        End If

        Return Yazi
    End Function

    Public Function FORMATLA(ByVal DEGER As String, ByVal TIPI As FORMATLAMATIPI)
        ' A null value is treated as empty. Input that keeps no characters after filtering makes
        ' CDec or CDbl throw in the converting branches.
        If DEGER = Nothing Then DEGER = ""
        Dim STR As String
        STR = String.Empty
        Dim X As Integer
        For X = 1 To Len(DEGER)
            ' Only digits, spaces, the minus sign and the culture's decimal separator are kept, so
            ' in Turkish "-1.234,5" becomes "-1234,5" before conversion.
            If IsNumeric(Mid(DEGER, X, 1)) Or Mid(DEGER, X, 1) = " " Or Mid(DEGER, X, 1) = "-" Or Mid(DEGER, X, 1) = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator Then STR = STR & Mid(DEGER, X, 1)
        Next
        DEGER = STR
        Dim TUT As Decimal
        ' Aliases share their base value, so TutarFormat and ToplamFormat take the Para branch and
        ' MIKTAR, SAYI, ONDALIK and YUZDE take Numeric. TamSayi returns the filtered text without
        ' conversion. Telefon, YILAYGUN and Perakende fall to Case Else.
        Select Case TIPI
            Case FORMATLAMATIPI.Para
                TUT = CDec(DEGER)
                ' The decimal count comes from AYAR and is appended to the pattern prefix, so
                ' changing ONDALIK_BASAMAK_PARA changes every money display.
                DEGER = TUT.ToString("" & AYAR.ONDALIK_BASAMAK_PARA, CultureInfo.CurrentCulture)
                Return DEGER
            Case FORMATLAMATIPI.Numeric
                TUT = CDec(DEGER)
                DEGER = TUT.ToString("" & AYAR.ONDALIK_BASAMAK_NUM, CultureInfo.CurrentCulture)
                Return DEGER
            Case FORMATLAMATIPI.TamSayi
                Return DEGER
            Case FORMATLAMATIPI.NumericVirgulsuz
                Dim TUTD As Double
                TUTD = CDbl(DEGER)
                DEGER = TUTD.ToString("", TR_KULTUR)
                Return DEGER
            Case FORMATLAMATIPI.HICBIRSEY
                DEGER = Trim(Str(DEGER))
            Case Else
                TUT = CDec(DEGER)
                DEGER = TUT.ToString("", TR_KULTUR)
                Return DEGER
        End Select
        Return DEGER

    End Function


    Public Function TUTARI_YUZDEYE_DONUSTUR(ByVal ISKONTOTUTAR As String, ByVal TOPLAMTUTAR As String) As String

        'Tutarý yüzdeye dönüþtürür, yani toplam tutara göre kaç yüzdelik iskontoyu verir.
        Dim STR As String
        STR = 0
        ' One hundredth of the total: a discount of 25 on a total of 200 gives STR = 2 and a
        ' result of 12.5. The result is returned as unformatted Single text in the current
        ' culture.
        STR = CSng(TOPLAMTUTAR / 100)
        Dim DEGER As String

        DEGER = String.Empty

        If (STR = 0) = False Then
            DEGER = CSng(ISKONTOTUTAR) / CSng(STR)
        Else
            'Sýfýra Bölme Hatasý
            Return 0
        End If

        Dim G As Object
        G = FORMATLA(DEGER, FORMATLAMATIPI.Para)

        Return DEGER

    End Function

    Public Function YUZDEYI_TUTARA_DONUSTUR(ByVal TOPLAMTUTAR As String, ByVal YUZDE As String) As String
        'Yüzde deðerin tutar karþýlýðýný hesaplar, örnek: 10 lu bir kategoride %20 lik indirim kaça denk gelir.

        Dim STR As String
        STR = 0
        ' With a total of 10 and 20 percent, 10 / 100 = 0.1 and 0.1 * 20 = 2. A percentage of zero
        ' skips the arithmetic and returns "0".
        If (YUZDE = 0) = False Then STR = CSng(TOPLAMTUTAR / 100) * CSng(YUZDE)

        Dim G As Object
        G = FORMATLA(STR, FORMATLAMATIPI.Para)

        Return STR

    End Function

    Public Function SIRALI_KOD_NUMARA_URET(ByVal DEGER As String, ByVal HANESAYISI As Integer)
        Dim HNS As Short
        Dim KODX, STRR As String
        Dim XX As Integer

        HNS = HANESAYISI

        XX = CInt(Replace(DEGER, "", ""))

        KODX = Replace(DEGER, "", "")
        ' The padded width is the requested digit count minus the prefix length. If HANESAYISI is
        ' smaller than that length, the width is negative and PadLeft throws.
        HNS = HANESAYISI - Len(KODX)
        XX = XX + 1

        STRR = XX.ToString.PadLeft(HNS, "0"c)

        Return KODX & STRR

    End Function

    '############ VERÝTABANI ÝÞLEMLERÝ ÝÇÝN FONKSÝYONLAR ##########################


    Function DataLoadX(ByRef STRX As String) As String
        Dim X As String
        Dim L As Integer
        Dim RXX As Short

        For L = 1 To 5
            RXX = L
        Next

        ' The loop leaves RXX at 5, the last value it assigned, so the table is requested with 5.
        X = URETILEN_TABLO(Me, STRX, RXX)
        Return X

    End Function


    ''' <summary>
    ''' One tick of the splash BASLA: its progress bar moves one step, and once the bar is full
    ''' YUKLE opens the next window.
    ''' </summary>
    Public Sub ACIKFIRMALAR()
        With My.Forms.BASLA
            If .ProgressBar1.Value < .ProgressBar1.Maximum Then
                .ProgressBar1.PerformStep()
            Else
                .YUKLE()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The stored form of a text such as a licence: its UTF-8 bytes in Base64, read back by SifreCoz.
    ''' </summary>
    Public Function Sifrele(ByVal METIN As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(METIN))
    End Function

    ''' <summary>
    ''' Reads back a text that Sifrele stored. A database null gives an empty text.
    ''' </summary>
    Public Function SifreCoz(ByVal SIFRELI As Object) As String
        ' Text that is not valid Base64 makes FromBase64String throw a FormatException.
        Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(Convert.ToString(SIFRELI)))
    End Function

    ''' <summary>
    ''' Turns an amount as the user types it ("1.234,56", "1234,56" or "1234.56") into a SQL
    ''' numeric literal ("1234.56").
    ''' </summary>
    Public Function SAYI_DUZELT(ByVal SAYI As String) As String
        ' Underscores are removed too, so a value that passed through C_TEXT with spaces still
        ' parses.
        Dim METIN As String = Replace(Replace(Trim(SAYI), "_", ""), " ", "")
        ' A comma marks Turkish input: dots are thousand separators and are dropped, and the comma
        ' becomes the point. Without a comma the dot is the decimal point, so "1.234" becomes
        ' 1.234, not 1234. Empty or non-numeric text makes Decimal.Parse throw.
        If InStr(METIN, ",") > 0 Then METIN = Replace(Replace(METIN, ".", ""), ",", ".")
        Return Decimal.Parse(METIN, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' A text value as it stands between the quotes of an SQL literal: each quote is doubled.
    ''' </summary>
    Public Function SQL_METIN(ByVal METIN As String) As String
        ' "it's" becomes "it''s", which the SQL literal reads back as "it's".
        Return Replace(METIN, "'", "''")
    End Function

    Public Function DATASET_DOLDUR(ByVal SORGU As String) As DataSet
        Return SorguDataSet(SORGU)
    End Function

    ''' <summary>
    ''' Fills LISTE with the lines of the file DOSYA.
    ''' </summary>
    Public Function DosyadanOku(ByVal DOSYA As String, ByVal LISTE As ListBox) As Boolean
        ' Lines are appended to the existing items. A missing file throws, so True is returned
        ' only when the read succeeded.
        LISTE.Items.AddRange(System.IO.File.ReadAllLines(DOSYA))
        Return True
    End Function

    ''' <summary>
    ''' Writes the items of LISTE to the file DOSYA, one a line.
    ''' </summary>
    Public Function DosyayaYaz(ByVal DOSYA As String, ByVal LISTE As ListBox) As Boolean
        ' The file is overwritten. Each item is converted with CStr, so the items must convert to
        ' text.
        System.IO.File.WriteAllLines(DOSYA, LISTE.Items.Cast(Of Object).Select(Function(SATIR) CStr(SATIR)).ToArray())
        Return True
    End Function


    Public Enum FORMATLAMATIPI
        Para = 0
        Numeric = 1
        ''' <summary>
        ''' Telefon has no branch of its own in FORMATLA and goes through its Case Else.
        ''' </summary>
        Telefon = 2
        TamSayi = 3
        NumericVirgulsuz = 4
        HICBIRSEY = -1
        ''' <summary>
        ''' The names the invoice pieces use: amounts (TutarFormat, ToplamFormat) format as Para, whole
        ''' numbers (INT) as TamSayi, quantities, numbers, decimals and rates as Numeric. Perakende is compared
        ''' with the invoice kind, so it holds Cls_Fatura.Fatura_Tipi.Perakende_satis_Faturasi (2).
        ''' </summary>
        TutarFormat = Para
        ToplamFormat = Para
        INT = TamSayi
        MIKTAR = Numeric
        SAYI = Numeric
        ONDALIK = Numeric
        YUZDE = Numeric
        YILAYGUN = 5
        ''' <summary>
        ''' Perakende shares the value 2 with Telefon, so passing it to FORMATLA formats exactly as
        ''' Telefon does.
        ''' </summary>
        Perakende = 2
    End Enum

End Class
End Namespace
