Namespace TorvoRio
''' <summary>
''' Computes an integer code from a stored value and two flags, checks a per-record, per-year state
''' against database rows and web responses, and builds random code strings from character pools.
''' Pass reads one numeric cell, picks a pair of increments by the range that value falls in, and
''' adds them to a base according to two flags on ElleFen.SelectionLoader. DEVIR_DURUM_DENETLE runs
''' queries keyed on F_ID and YILI and may send GET requests whose responses are written back
''' through further queries. It then decrypts a stored cell with Yardimci.SifreCoz and compares the
''' split parts. The generator methods all start from
''' ElleFen.ProjectTypePartitionSettings.nextVersion and append randomly chosen characters or
''' entries.
''' </summary>
Public Class Class_Evtevik
    ''' <summary>
    ''' Yardimci supplies SifreCoz, which turns the stored cell in DEVIR_DURUM_DENETLE into the
    ''' delimited text that is split and compared.
    ''' </summary>
    Private Yardimci As New Class1
    Private MsSql As New Class_MSQL
    Function Pass() As Integer
        Dim Ekstra As DataSet = New DataSet
        ' Only one cell of this result is read below, so the indexed table, row and column must
        ' exist or the indexing throws.
        Ekstra = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144537))
        Dim MSGRC As Integer = ElleFen.IconSet.SplitMenu(54720)
        Dim MSGRC2 As Integer = ElleFen.IconSet.SplitMenu(54724)
        Dim CRC_DEGER As Integer = ElleFen.IconSet.SplitMenu(54728)
        ' CInt on the cell text throws if the text is empty or not numeric, so Pass has no
        ' fallback for a missing value.
        Dim ResultCrc As Integer = CInt(Ekstra.Tables(ElleFen.IconSet.SplitMenu(54732)).Rows(ElleFen.IconSet.SplitMenu(54736))(ElleFen.IconSet.SplitMenu(54740)).ToString)
        ' The three ranges are tested in order; if ResultCrc falls in none of them, MSGRC and
        ' MSGRC2 keep the values they were given at declaration.
        If ResultCrc > ElleFen.IconSet.SplitMenu(54744) Then
            MSGRC = ElleFen.IconSet.SplitMenu(54748)
            MSGRC2 = ElleFen.IconSet.SplitMenu(54752)
        ElseIf ResultCrc >= ElleFen.IconSet.SplitMenu(54756) And ResultCrc <= ElleFen.IconSet.SplitMenu(54760) Then
            MSGRC = ElleFen.IconSet.SplitMenu(54772)
            MSGRC2 = ElleFen.IconSet.SplitMenu(54776)
        ElseIf ResultCrc >= ElleFen.IconSet.SplitMenu(54780) And ResultCrc <= ElleFen.IconSet.SplitMenu(54784) Then
            MSGRC = ElleFen.IconSet.SplitMenu(54796)
            MSGRC2 = ElleFen.IconSet.SplitMenu(54800)
        End If


        ' The two flags add independently: with both set, CRC_DEGER grows by MSGRC plus MSGRC2;
        ' with neither set, the base value is returned unchanged.
        If ElleFen.SelectionLoader.DLG_DEGER Then
            CRC_DEGER += MSGRC
        End If
        If ElleFen.SelectionLoader.DLG_DATA Then
            CRC_DEGER += MSGRC2
        End If

        Return CRC_DEGER
    End Function

    Function DEVIR_DURUM_DENETLE(ByVal F_ID As Long, ByVal YILI As String) As Boolean
        ' The String YILI is converted implicitly to ULong, so non-numeric or negative text throws
        ' here, before any query runs.
        Dim BIR As ULong = YILI
        Dim SUBAT As DateTime = Now
        ' A year later than the current one returns at once, skipping every query and web request.
        If BIR > CULng(SUBAT.Year) Then
            Return ElleFen.IconSet.SplitMenu(54812) <> 0
        Else
            Dim SGH As DataSet = New DataSet
            Dim SGH2 As DataSet = New DataSet
            ' QR starts from a default and may be replaced twice, first by an alternative when the
            ' GenelVeri row count matches and then by a cell from SGH3 when that query returns
            ' rows; the last replacement wins.
            Dim QR As String = ElleFen.NodeService.SplitMenu(110117)
            ' KomutCalistir leaves its result in the shared GenelVeri dataset rather than
            ' returning it, so the next line reads that shared state.
            ElleFen.BuilderSettings.KomutCalistir(ElleFen.NodeService.SplitMenu(144596) & CStr(F_ID))
            If ElleFen.BuilderSettings.GenelVeri.Tables(ElleFen.IconSet.SplitMenu(54816)).Rows.Count = ElleFen.IconSet.SplitMenu(54820) Then
                QR = ElleFen.NodeService.SplitMenu(144681)
            End If

            Dim SGH3 As DataSet = New DataSet
            SGH3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144706) & YILI & ElleFen.NodeService.SplitMenu(2067))

            If SGH3.Tables(ElleFen.IconSet.SplitMenu(54824)).Rows.Count > ElleFen.IconSet.SplitMenu(54828) Then
                QR = CStr(SGH3.Tables(ElleFen.IconSet.SplitMenu(54832)).Rows(ElleFen.IconSet.SplitMenu(54836))(ElleFen.IconSet.SplitMenu(54840)))
            End If


            ' When this query's row count matches the lookup value, a GET request to uriCollection
            ' with QR appended is sent, and the response is passed on through another query
            ' together with values from ClientLayout, MenuSite and currentOutput.
            SGH = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144848) & CStr(F_ID) & ElleFen.NodeService.SplitMenu(144919) & YILI & ElleFen.NodeService.SplitMenu(144940))
            If SGH.Tables(ElleFen.IconSet.SplitMenu(54868)).Rows.Count = ElleFen.IconSet.SplitMenu(54872) Then
                Dim QRY As String = ElleFen.SelectionLoader.uriCollection & ElleFen.NodeService.SplitMenu(109345) & QR
                QRY = ElleFen.SelectionLoader.WebIstekGonder(QRY, "GET", "")
                SGH2 = ElleFen.BuilderSettings.SplitMenu(CStr(ElleFen.NodeService.SplitMenu(109421) & CStr(F_ID) & ElleFen.NodeService.SplitMenu(11563) & ElleFen.ClientLayout.SplitMenu(ElleFen.RegistryCollection.SplitMenu(ElleFen.ComponentDictionary.SplitMenu.SplitMenu)) & ElleFen.NodeService.SplitMenu(3112) & ElleFen.MenuSite.SplitMenu(ElleFen.ViewHelper.SplitMenu(ElleFen.ComponentDictionary.SplitMenu.SplitMenu)) & ElleFen.NodeService.SplitMenu(11563) & ElleFen.ClientLayout.SplitMenu(ElleFen.ViewHelper.SplitMenu(ElleFen.ComponentDictionary.SplitMenu.SplitMenu)) & ElleFen.NodeService.SplitMenu(1252) & ElleFen.SelectionLoader.currentOutput & ElleFen.NodeService.SplitMenu(1252) & QRY & ElleFen.NodeService.SplitMenu(1262)))
            End If
            ' The same key query is run again after the possible write, so the flag read next
            ' reflects it.
            SGH = New DataSet
            SGH = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144848) & CStr(F_ID) & ElleFen.NodeService.SplitMenu(144977) & YILI & ElleFen.NodeService.SplitMenu(2067))
            ' The cell text must parse as a Boolean or CBool throws; a true value sends a second
            ' GET request and hands its response to another query.
            If CBool(SGH.Tables(ElleFen.IconSet.SplitMenu(54924)).Rows(ElleFen.IconSet.SplitMenu(54928))(ElleFen.IconSet.SplitMenu(54932)).ToString) Then
                Dim QRYS As String = ElleFen.SelectionLoader.uriCollection & ElleFen.NodeService.SplitMenu(109345) & QR
                QRYS = ElleFen.SelectionLoader.WebIstekGonder(QRYS, "GET", "")
                SGH2 = New DataSet
                SGH2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144998) & QRYS & ElleFen.NodeService.SplitMenu(145051) & CStr(F_ID) & ElleFen.NodeService.SplitMenu(144977) & YILI & ElleFen.NodeService.SplitMenu(144940))
            End If


            ' The query runs a third time, so the value decrypted below includes any write made by
            ' the steps above.
            SGH = New DataSet
            SGH = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144848) & CStr(F_ID) & ElleFen.NodeService.SplitMenu(144977) & YILI & ElleFen.NodeService.SplitMenu(144940))
            Dim CEVAP As String = Yardimci.SifreCoz(SGH.Tables(ElleFen.IconSet.SplitMenu(54992)).Rows(ElleFen.IconSet.SplitMenu(54996))(ElleFen.IconSet.SplitMenu(55000)).ToString)
            ' The decrypted text is split on a single character, and the parts are passed through
            ' MenuStack.SplitMenu before each comparison.
            Dim MLSL() As String = CEVAP.Split(New Char() {ChrW(ElleFen.IconSet.SplitMenu(55012))})


            ' If this part equals the same string used as QR's alternative, the method returns at
            ' once without reading SGH3 again.
            If ElleFen.MenuStack.SplitMenu(MLSL(ElleFen.IconSet.SplitMenu(55016))) = ElleFen.NodeService.SplitMenu(144681) Then
                Return ElleFen.IconSet.SplitMenu(55028) <> 0
            Else
                SGH3 = New DataSet
                SGH3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(144706) & YILI & ElleFen.NodeService.SplitMenu(2067))
                ' A result from this branch needs an exact part count, a part equal to
                ' uriCollection, and at least one SGH3 row whose cell matches another part.
                If MLSL.Length = ElleFen.IconSet.SplitMenu(55032) Then
                    If ElleFen.MenuStack.SplitMenu(MLSL(ElleFen.IconSet.SplitMenu(55036))) = ElleFen.SelectionLoader.uriCollection Then
                        If SGH3.Tables(ElleFen.IconSet.SplitMenu(55048)).Rows.Count > ElleFen.IconSet.SplitMenu(55052) Then
                            If SGH3.Tables(ElleFen.IconSet.SplitMenu(55056)).Rows(ElleFen.IconSet.SplitMenu(55060))(ElleFen.IconSet.SplitMenu(55064)).ToString = ElleFen.MenuStack.SplitMenu(MLSL(ElleFen.IconSet.SplitMenu(55068))) Then
                                Return ElleFen.IconSet.SplitMenu(55080) <> 0
                            Else
                                Return ElleFen.IconSet.SplitMenu(55084) <> 0
                            End If
                        Else

                            Return ElleFen.IconSet.SplitMenu(55088) <> 0
                        End If
                    Else

                    End If
                Else

                End If
            End If
        End If
        ' Reached only when the part count or the uriCollection comparison fails, since each other
        ' path returns earlier.
        Return False
    End Function
    ''' <summary>
    ''' ILK picks the prefix: when true, one fixed entry is put before KEY_GEN; when false, the
    ''' prefix is drawn at random from KeyListALL.
    ''' </summary>
    Function DEVIR_KOD_URET_RANDOM(ILK As Boolean) As String
        ' The nine entries of KeyListALL are the same lookups as the last nine entries here, so
        ' those values also appear in the random body.
        Dim KeyList() As String = {ElleFen.NodeService.SplitMenu(145086), ElleFen.NodeService.SplitMenu(145089), ElleFen.NodeService.SplitMenu(145092), ElleFen.NodeService.SplitMenu(145095), ElleFen.NodeService.SplitMenu(145098), ElleFen.NodeService.SplitMenu(145101), ElleFen.NodeService.SplitMenu(145104), ElleFen.NodeService.SplitMenu(145107), ElleFen.NodeService.SplitMenu(145110), ElleFen.NodeService.SplitMenu(145113), ElleFen.NodeService.SplitMenu(145116), ElleFen.NodeService.SplitMenu(145119), ElleFen.NodeService.SplitMenu(145122), ElleFen.NodeService.SplitMenu(145125), ElleFen.NodeService.SplitMenu(145128), ElleFen.NodeService.SplitMenu(145131), ElleFen.NodeService.SplitMenu(145134), ElleFen.NodeService.SplitMenu(145137), ElleFen.NodeService.SplitMenu(145140), ElleFen.NodeService.SplitMenu(145143), ElleFen.NodeService.SplitMenu(145146), ElleFen.NodeService.SplitMenu(145149), ElleFen.NodeService.SplitMenu(145152), ElleFen.NodeService.SplitMenu(8740), ElleFen.NodeService.SplitMenu(68824), ElleFen.NodeService.SplitMenu(145155), ElleFen.NodeService.SplitMenu(145158), ElleFen.NodeService.SplitMenu(145161), ElleFen.NodeService.SplitMenu(145164), ElleFen.NodeService.SplitMenu(145167), ElleFen.NodeService.SplitMenu(145170), ElleFen.NodeService.SplitMenu(145173), ElleFen.NodeService.SplitMenu(145176)}
        Dim KEY_GEN As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim KeyListALL() As String
        For I As Integer = ElleFen.IconSet.SplitMenu(55228) To ElleFen.IconSet.SplitMenu(55240)
            ' Randomize reseeds from the system timer on each pass. Rnd returns a value in [0, 1),
            ' and the scaled value is rounded by CInt, so the scale factor must not exceed the
            ' array's last index. For example, a factor of 4 and an Rnd of 0.9 give 3.6, which
            ' rounds to index 4.
            Randomize()
            KEY_GEN = KEY_GEN & KeyList(CInt(Rnd() * ElleFen.IconSet.ebf(55232)))
        Next
        KeyListALL = {ElleFen.NodeService.SplitMenu(68824), ElleFen.NodeService.SplitMenu(145155), ElleFen.NodeService.SplitMenu(145158), ElleFen.NodeService.SplitMenu(145161), ElleFen.NodeService.SplitMenu(145164), ElleFen.NodeService.SplitMenu(145167), ElleFen.NodeService.SplitMenu(145170), ElleFen.NodeService.SplitMenu(145173), ElleFen.NodeService.SplitMenu(145176)}
        Randomize()
        If ILK Then Return ElleFen.NodeService.SplitMenu(8740) & KEY_GEN
        ' Rounding makes both end indexes only half as likely as the others, since each covers
        ' half an interval, for example [0, 0.5) for index 0.
        Return KeyListALL(CInt(Rnd() * ElleFen.IconSet.ebf(55284))) & KEY_GEN
    End Function
    Function ISLEM_KODU_URET_RANDOM() As String
        Dim KeyOne As String = ElleFen.NodeService.SplitMenu(145179)
        Dim KEY_GEN As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' Each pick uses Next(min, Length); the upper bound is exclusive, so every index stays
        ' inside KeyOne.
        Dim res As Random = New Random
        ' Twelve characters are appended, each drawn independently from the same pool, so repeats
        ' are possible.
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55288), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55292), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55296), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55300), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55304), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55308), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55312), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55316), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55320), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55324), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55328), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55332), KeyOne.Length))
        Return KEY_GEN
    End Function
    Function ISLEM_KONTROL_URET_RANDOM() As String
        Dim KeyOne As String = ElleFen.NodeService.SplitMenu(145179)
        Dim KEY_GEN As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim res As Random = New Random
        ' This uses the same scheme and pool as ISLEM_KODU_URET_RANDOM, with its own lookup lower
        ' bounds, so the two methods can produce the same strings.
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55336), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55340), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55344), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55348), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55352), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55356), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55360), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55364), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55368), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55372), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55376), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55380), KeyOne.Length))
        Return KEY_GEN
    End Function
    Function LOG_KOD_URET_RANDOM(HANESAYISI As Integer) As String
        Dim KeyOne As String = ElleFen.NodeService.SplitMenu(145179)
        Dim KEY_GEN As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim res As Random = New Random
        ' The number of characters depends on HANESAYISI and the looked-up start and step. If the
        ' start and step were both 1, a HANESAYISI of 8 would append 8 characters, and a
        ' HANESAYISI below the start would append none.
        For I As Integer = ElleFen.IconSet.SplitMenu(55384) To HANESAYISI Step ElleFen.IconSet.SplitMenu(55392)
            KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55388), KeyOne.Length))
        Next
        Return KEY_GEN
    End Function
    Function FIRMA_NO_URET_RANDOM() As String
        Dim KeyOne As String = ElleFen.NodeService.SplitMenu(145304)
        Dim KeyUrt As String = ElleFen.NodeService.SplitMenu(145351)
        Dim KEY_GEN As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim res As Random = New Random
        ' The two pools alternate, so positions one, three and five come from KeyUrt and positions
        ' two, four and six from KeyOne, giving six appended characters.
        KEY_GEN = KEY_GEN & KeyUrt.Chars(res.Next(ElleFen.IconSet.SplitMenu(55396), KeyUrt.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55400), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyUrt.Chars(res.Next(ElleFen.IconSet.SplitMenu(55404), KeyUrt.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55408), KeyOne.Length))
        KEY_GEN = KEY_GEN & KeyUrt.Chars(res.Next(ElleFen.IconSet.SplitMenu(55412), KeyUrt.Length))
        KEY_GEN = KEY_GEN & KeyOne.Chars(res.Next(ElleFen.IconSet.SplitMenu(55416), KeyOne.Length))
        Return KEY_GEN
    End Function
End Class
End Namespace
