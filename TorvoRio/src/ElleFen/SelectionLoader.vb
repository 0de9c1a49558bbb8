Imports System.IO
Imports System.Net
Imports System.Text
Imports TorvoRio

Namespace ElleFen
Partial Module SelectionLoader
    ''' <summary>
    ''' Shows a fixed informational message box with a warning caption. The returned MsgBoxResult is
    ''' kept in a local variable that is never read, so callers get no feedback about how the box
    ''' was closed.
    ''' </summary>
    Public Sub uyari_ver()
        Dim dr As MsgBoxResult
        dr = MsgBox("Evtevik", vbInformation, "UYARI")
    End Sub
    ''' <summary>
    ''' Both members have explicit values, so casting a member to Integer gives 0 or 1 even if the
    ''' members are reordered.
    ''' </summary>
    Public Enum PcitureResolver
        cek_to_kapanma_tarihi = 0
        c_to_sigortali_tekrar_kapanma_tarihi = 1
    End Enum
    Public nextVersion As Boolean = False
    ''' <summary>
    ''' dml, firstCaption, queryList, messageID and firstSession are overwritten together by
    ''' IslemKaydet from the row it reads back after inserting. ListeKontrol puts dml into its query
    ''' text, so it holds the value left by the last IslemKaydet call.
    ''' </summary>
    Public dml As String = ""
    Public firstCaption As String = ""
    Public queryList As String = ""
    Public messageID As String = ""
    Public firstSession As String = ""

    Public dmm As Integer
    Public dmn As Integer
    Public dmo As Integer
    Public dmp As Integer
    Public dmq As Integer
    Public childSyncObject As Integer
    Public rootCancel As Integer
    Public previousPath As Integer
    Public dataEnabled As Integer
    Public versionLength As Integer
    ''' <summary>
    ''' Passed with dof to CommandSetPartitionSettings.SplitMenu in ayarlari_yukle.
    ''' </summary>
    Public dmr As Long
    ''' <summary>
    ''' Placed into the insert text that IslemKaydet builds.
    ''' </summary>
    Public dms As String
    Public dmt As Boolean = False
    Public dmu As String

    Public dmv As Long
    ''' <summary>
    ''' Together with currentOutput, this forms the path under StartupPath that connection_new
    ''' checks, puts into the connection string and copies into cancelCache and windowCount.
    ''' </summary>
    Public dmw As String
    Public dmx As String
    Public dmy As String
    Public keywordsDisposed As String
    Public windowList As String
    Public nextLine As String
    Public parentQuery As String
    Public colorMap As String
    Public idCount As String
    Public uriCollection As String
    Public message As String
    Public cancelAvailable As String
    Public nodeCount As String
    Public queryInstance As String
    Public dataID As String
    Public dmz As Short
    Public containerSet As String
    Public activeİd As String
    Public handlerEnabled As String
    Public lockMap As String
    Public propStoreSet As String

    'formları uyarlamak için 
    Public dna As New ListBox
    Public dnb As New ListBox
    Public dnc As New ListBox
    Public dnd As New TextBox
    Public dne As New ListBox
    Public dnf As New ListBox
    Public dng As New ListBox
    Public dnh As New ListBox
    Public childUserData As String
    Public dni As Object = 0
    Public dnj As Object = 0
    Public dnk As Integer
    Public userDataToken As String = ""
    Public currentReason As String
    Public handlerAvailable As String
    Public cancelCache As String
    Public windowCount As String
    Public fontHandle As String = ""
    Public previousUrl As String
    Public optionsMap As String

    Public dnl As Boolean
    Public dnm As Boolean
    Public dnn As Boolean = False
    Public dno As Date = Nothing
    Public dnp As Boolean
    Public currentManager As String
    Public parentKeywords As String
    Public variableCache As String
    Public wrapperCache As String
    Public childNode As String
    Public addressLength As String
    Public previousLock As String

    Public dnq As Boolean
    Public dnr As Integer
    ''' <summary>
    ''' Second part of the path built in connection_new, after dmw.
    ''' </summary>
    Public currentOutput As String
    Public windowToken As String
    Public timerAvailable As String
    Public dns As Boolean
    Public lastİd As String
    Public previousManager As String
    Public dnt As Long
    Public parentUserData As String = ""
    ''' <summary>
    ''' Formatted once, when the module's shared fields are first initialized. The value is not
    ''' refreshed later in the run.
    ''' </summary>
    Public namesCount As String = Now.ToString("")
    ''' <summary>
    ''' The only private field. The same instance is passed to DriveTable.SplitMenu before the
    ''' process ends in connection_new, and to OptionsProvider.SplitMenu in IslemKaydet.
    ''' </summary>
    Private dnu As New Class1
    Public dnv As New Class_FTP
    Public dnw As New Class_Ozellik
    Public dnx As Byte
    Public dny As Cls_Irsaliye.Irsaliye_Tipi
    ''' <summary>
    ''' Values do not follow declaration order. designRef7 is 1 and designRef2 is 0. The four
    ''' members without a value continue from designRef6 = 6, so CEK_SENET_DEVIR_ADDED is 7,
    ''' CEK_SENET_DEVIR_POST is 8, CEK_SENET_DEVIR_RETURN_ADDED is 9 and CEK_SENET_DEVIR_RETURN_POST
    ''' is 10. IslemKaydet stores these numbers, so inserting a member before them would change the
    ''' stored meaning.
    ''' </summary>
    Public Enum ViewSerializer
        designRef7 = 1
        default_viewsheet = 2
        designRef2 = 0
        designRef3 = 3
        designRef4 = 4
        designRef5 = 5
        designRef6 = 6
        CEK_SENET_DEVIR_ADDED
        CEK_SENET_DEVIR_POST
        CEK_SENET_DEVIR_RETURN_ADDED
        CEK_SENET_DEVIR_RETURN_POST
    End Enum
    Public Enum ActivitySite
        islem_tablo_ekle = 0
        islem_tablo_duzenle = 1
    End Enum

    Public dnz As ActivitySite
    Public doa As Boolean = False
    Public rootOptions As String = ""
    Public firstUri As String = ""
    Public dob As Boolean
    Public doc As Boolean
    ''' <summary>
    ''' Has no initializer, so until something assigns it, it holds bnt_kapat (0).
    ''' </summary>
    Public dod As ComponentQueue
    Public doe As New Class_Regedit
    Public dof As New Class_KullaniciYetki
    Public dog As New Class_Ayarlar
    Public doh As New Class_Yedekleme
    ''' <summary>
    ''' doi, dok, doj, dol, dom, don, doo and dop are the SQL helper objects whose SQL_CONNECTX
    ''' connection strings connection_new assigns. dpa and dpj are not among them.
    ''' </summary>
    Public doi As New Class_SQL_Kasa
    Public doj As New Class_SQL_Cari
    Public dok As New Class_SQL_Banka
    Public dol As New Class_SQL_Fatura
    Public dom As New Class_SQL_Irsaliye
    Public don As New Class_SQL_Stok
    Public doo As New Class_SQL_CekSenet
    Public dop As New Class_SQL_Giderler
    Public doq As New Class_Yazdır
    Public dor As New Class_FormDizayn
    Public dos As Class_KayitGoster.ISLEM_BILGI_ID
    Public dot As New Class_KayitGoster
    Public dou As New Class_Kayit_Yeni
    Public dov As New Class_Evtevik
    Public dow As New Class_Terazi
    Public dox As New Class_Bildirim
    Public doy As New Class_Mesaj
    Public doz As New Class_DataGrid_Dizayn
    Public dpa As New Class_SQL_Sorgu
    Public dpb As New Class_Query
    ''' <summary>
    ''' When dpe is True, IslemKaydet fills this before it names the operation, and it replaces the
    ''' name from IslemAdiGetir. IslemKaydet clears it at the end, so the override lasts for a
    ''' single call.
    ''' </summary>
    Public syncObjectDisposed As String = ""
    Public firstPropStore As String = ""
    Public dpc As Boolean
    Public nextİd As String = ""
    Public dpd As Long
    Public dpe As Boolean
    ''' <summary>
    ''' SonNumaraGetir sets this to the last number it read. Every later IslemKaydet call then runs
    ''' an extra statement built from it. Nothing in this module clears it.
    ''' </summary>
    Public filterHandle As String = ""
    Public dpf As New Cls_Fatura
    Public dpg As New Class_FormAyar
    Public dph As New Class_Runtime
    Public dpi As New Class_Hafiza
    Public dpj As New Class_SQL_Sorgu
    Public activeCategory As String = ""
    Public dataInstance As String = ""
    Public nextGenerator As String = ""
    Public categoryCache As String = ""
    Public syncObjectLength As String = ""
    Public lastVersion As String = ""
    Public firstValues As String = ""
    Public nextContainer As String = ""
    Public keywordsHandle As String = ""
    Public keywordsAvailable As String = ""
    Public managerHandle As String = ""
    Public parentSession As String = ""
    Public lastAddress As String = ""
    Public outputInitialized As String = ""
    Public nodeSet As String = ""

    ''' <summary>
    ''' Shows a warning only for the two ControlTree members. Any other integer cast to ControlTree
    ''' matches no Case and shows nothing.
    ''' </summary>
    Public Sub kayit_ekle_form_dizayn(e As ControlTree)
        Dim dr As MsgBoxResult
        Select Case e
            Case ControlTree.kayit_ekle_things
                dr = MsgBox("", vbInformation, "UYARI")
            Case ControlTree.kulcat_kart
                dr = MsgBox("", vbInformation, "UYARI")
        End Select
    End Sub

    Public Enum ControlTree
        kayit_ekle_things = 0
        kulcat_kart = 1
    End Enum

    Public Enum ComponentQueue
        bnt_kapat = 0
        pan_kapat = 1
        kayit_gonder = 2
    End Enum

    Public Sub TahsilatMod()

    End Sub

    Public Sub connection_new()
        ' The path is StartupPath followed by dmw and currentOutput. If that file is missing, the
        ' application cannot build its connection string.
        If IO.File.Exists(Application.StartupPath & "" & dmw & "" & currentOutput & "") = False Then
            Dim dr As MsgBoxResult = MsgBox("", vbCritical, "UYARI")
            ' End stops the process abruptly right after this call, so any cleanup must happen
            ' inside DriveTable.SplitMenu. Code that called connection_new never resumes.
            DriveTable.SplitMenu(dnu)
            End
        Else
            ' The connection string is built from currentReason and handlerAvailable (both
            ' assigned in START_load) followed by the file path checked above.
            userDataToken = "" & currentReason & "" & handlerAvailable & "" & Application.StartupPath & "" & dmw & "" & currentOutput & ""
            BuilderSettings.bzj.ConnectionString = userDataToken
            BuilderSettings.firstCaption.ConnectionString = userDataToken
            ' Each SQL helper gets the same string as the two BuilderSettings connections, so all
            ' of them point at the same file.
            doi.SQL_CONNECTX.ConnectionString = userDataToken
            dok.SQL_CONNECTX.ConnectionString = userDataToken
            doj.SQL_CONNECTX.ConnectionString = userDataToken
            dol.SQL_CONNECTX.ConnectionString = userDataToken
            dom.SQL_CONNECTX.ConnectionString = userDataToken
            don.SQL_CONNECTX.ConnectionString = userDataToken
            doo.SQL_CONNECTX.ConnectionString = userDataToken
            dop.SQL_CONNECTX.ConnectionString = userDataToken
            cancelCache = Application.StartupPath & "" & dmw & "" & currentOutput & ""
            windowCount = Application.StartupPath & "" & dmw & "" & currentOutput & ""
            ' The directory check uses the same parts as the file path, and the directory is
            ' created only when it is absent.
            If Directory.Exists(Application.StartupPath & "" & dmw & "" & currentOutput) = False Then
                Directory.CreateDirectory(Application.StartupPath & "" & dmw & "" & currentOutput)
            End If
            ' windowCount holds the same path as in the file check, so fontHandle is built from
            ' the same prefix and path as userDataToken.
            fontHandle = "" & currentReason & "" & handlerAvailable & "" & windowCount & ""
        End If
    End Sub

    Public Sub START_load()
        ' Shell starts the program hidden. Because Wait is False, it returns at once with the
        ' process id, and the -1 timeout has no effect.
        Dim sonuc As Integer = Shell("", AppWinStyle.Hide, False, -1)
        MenuItemSettings.SplitMenu()
        doe.Kullanıcı_Kayit_Defteri_Tasi(MenuItemSettings.caz)
        If Directory.Exists(Application.StartupPath & "") = False Then Directory.CreateDirectory(Application.StartupPath & "")
        currentReason = ""
        handlerAvailable = ""
        ' Date parts are stored without padding: on the 5th of month 3, the day and month fields
        ' hold "5" and "3", not "05" and "03".
        currentManager = CStr(Now.Day)
        parentKeywords = CStr(Now.Month)
        variableCache = CStr(Now.Year)
        childNode = CStr(Now.Day)
        wrapperCache = CStr(Now.Month)
        addressLength = CStr(Now.Year)
        ' Now.Date has a midnight time part, so CStr gives only the culture-formatted date, while
        ' optionsMap keeps the long time string.
        previousUrl = CStr(Now.Date)
        optionsMap = Now.ToLongTimeString
        dnl = True
        FileTree.nextVersion = FileTree.EmulatorSite.nextVersion
        dnm = False
        ActionCollection.SplitMenu()
        ' InStr returns a 1-based position, or 0 when the text is absent. The two positions are
        ' combined with a bitwise Or, which is nonzero exactly when at least one search found a
        ' match.
        If (InStr(My.Computer.Info.OSFullName, "", CompareMethod.Text) Or InStr(My.Computer.Info.OSFullName, "", CompareMethod.Text)) <> 0 Then
            If IO.File.Exists(Application.StartupPath & "") Then
                Dim islem As New Process
                ' Process.Start does not wait for the launched program, so
                ' AddinStackPartitionSettings.SplitMenu and the delete run while it may still be
                ' running.
                islem = Process.Start(Application.StartupPath & "", "")
                AddinStackPartitionSettings.SplitMenu()
                IO.File.Delete(Application.StartupPath & "")
            End If
        Else
            If IO.File.Exists(Application.StartupPath & "") Then IO.File.Delete(Application.StartupPath & "")
        End If
    End Sub

    ''' <summary>
    ''' dog must be filled by DatabaseFactory.ClearContext before its HER_ACILISTA_YEDEKLE flag is
    ''' read. The backup step through doh runs only when that flag is set. Each ConditionScope field
    ''' then receives the result of a different helper applied to the same doz object. The result of
    ''' the last call is held in a local variable and not used.
    ''' </summary>
    Public Sub ayarlari_yukle()
        CommandSetPartitionSettings.SplitMenu(dof, dmr)
        DatabaseFactory.ClearContext(dog)
        If dog.HER_ACILISTA_YEDEKLE Then ProcessResolverPartitionSettings.SplitMenu(doh)
        ConditionScope.bzh = ConditionEventArgs.ClearContext(doz)
        ConditionScope.firstCaption = VectorQueue.ClearContext(doz)
        ConditionScope.queryList = PageStream.ClearContext(doz)
        ConditionScope.messageID = QueueManager.ClearContext(doz)
        ConditionScope.firstSession = IconOptions.ClearContext(doz)
        ConditionScope.rootCancel = EditorSerializer.ClearContext(doz)
        ConditionScope.previousPath = EmulatorAttribute.ClearContext(doz)
        ConditionScope.dataEnabled = LineToken.ClearContext(doz)
        ConditionScope.versionLength = PcitureSet.ClearContext(doz)
        ConditionScope.keywordsDisposed = MethodManager.ClearContext(doz)
        ConditionScope.windowList = RegistryInfo.ClearContext(doz)
        ConditionScope.nextLine = ReferenceStack.ClearContext(doz)
        ConditionScope.parentQuery = ControlHelper.ClearContext(doz)
        ConditionScope.colorMap = ActivatorToken.ClearContext(doz)
        ConditionScope.idCount = PluginEventArgs.ClearContext(doz)
        ConditionScope.uriCollection = DatabaseCollection.ClearContext(doz)
        ConditionScope.message = ConditionLoader.ClearContext(doz)
        ConditionScope.cancelAvailable = XmlFileInvoker.ClearContext(doz)
        ConditionScope.nodeCount = ActionLayout.ClearContext(doz)
        ConditionScope.queryInstance = ServerResolver.ClearContext(doz)
        Dim sonuc As Object = ServerHelperPartitionSettings.SplitMenu(dnw)
    End Sub

    ''' <summary>
    ''' Returns the response body when the status is OK, and the initial "" for any other status
    ''' that does not throw. GetResponse throws for 4xx and 5xx responses, and any exception is
    ''' turned into returned text ending in ex.Message. Callers can therefore tell errors from
    ''' bodies only by the content.
    ''' </summary>
    Public Function WebIstekGonder(ByVal adres As String, ByVal yontem As String, ByVal veri As String) As String
        Dim cevap As String = ""
        Try
            Dim istek As HttpWebRequest = DirectCast(WebRequest.Create(adres), HttpWebRequest)
            istek.UserAgent = ""
            istek.KeepAlive = False
            istek.Accept = ""
            ' The timeout is in milliseconds, so 30000 allows 30 seconds for getting the response
            ' or the request stream.
            istek.Timeout = 30000
            istek.Method = yontem
            Dim yanit As HttpWebResponse
            If istek.Method = "" Then
                istek.ContentType = ""
                ' The body is only written for the one method value tested above. ContentLength is
                ' the UTF-8 byte count, not the character count: "é" counts as 2 bytes. It must be
                ' set before GetRequestStream is called.
                Dim baytlar As Byte() = New UTF8Encoding(False).GetBytes(veri)
                istek.ContentLength = baytlar.Length
                Dim akis As Stream = istek.GetRequestStream()
                akis.Write(baytlar, 0, baytlar.Length)
                akis.Close()
            End If
            yanit = DirectCast(istek.GetResponse(), HttpWebResponse)
            Using yanit
                If yanit.StatusCode = HttpStatusCode.OK Then
                    Using okuyucu As New StreamReader(yanit.GetResponseStream())
                        cevap = okuyucu.ReadToEnd()
                    End Using
                End If
                yanit.Close()
            End Using
        Catch ex As Exception
            cevap = "" & ex.Message
        End Try
        Return cevap
    End Function

    ''' <summary>
    ''' The value has its single quotes doubled before it goes into the query text, so O'Neil
    ''' becomes O''Neil. The result is False when the first row's column is DBNull, and also when
    ''' any exception occurs. That includes an empty result, because Rows(0) then throws.
    ''' </summary>
    Public Function KayitVarMi(ByVal tablo As String, ByVal deger As String, ByVal alan As String) As Boolean
        Dim ds As New DataSet
        Try
            ds = BuilderSettings.SplitMenu("" & tablo & "" & alan & "" & Replace(deger, "'", "''") & "")
            If IsDBNull(ds.Tables(0).Rows(0).Item("")) Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when there are no rows or the first cell is DBNull. Otherwise the cell is stored
    ''' in filterHandle (which IslemKaydet uses next) and converted with CLng. A non-numeric cell or
    ''' a failing query throws to the caller, because nothing here catches it.
    ''' </summary>
    Public Function SonNumaraGetir(ByVal no As Long, ByVal alan As String, ByVal tablo As String) As Long
        Dim ds As New DataSet
        Dim sorgu As String = "" & tablo & "" & alan & "" & CStr(no)
        ds = BuilderSettings.SplitMenu(sorgu)
        If ds.Tables(0).Rows.Count = 0 Then
            Return 0
        ElseIf IsDBNull(ds.Tables(0).Rows(0).Item(0)) Then
            Return 0
        Else
            filterHandle = CStr(ds.Tables(0).Rows(0).Item(0))
            Return CLng(CStr(ds.Tables(0).Rows(0).Item(0)))
        End If
    End Function

    Public Sub ListeKontrol(ByVal liste As ArrayList)
        Dim kod As String = XmlFileResolverPartitionSettings.SplitMenu(dov)
        Dim no As Long = 0
        ' The query text includes dml, which IslemKaydet sets, and kod, which comes from the dov
        ' helper.
        Dim ds As DataSet = BuilderSettings.SplitMenu("" & dml & "" & kod & "")
        For i As Integer = 0 To liste.Count - 1
            With liste
                ' Each item is converted with CStr, so list entries of any type are compared as
                ' strings.
                Dim deger As String = CStr(.Item(i))
                If deger = "" Then
                    no = ViewEditorPartitionSettings.SplitMenu(dok)
                    Dim ds2 As DataSet = BuilderSettings.SplitMenu("")
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' Writes one operation record and then reads back a row to refresh dml, firstCaption,
    ''' queryList, messageID and firstSession. The operation name comes from syncObjectDisposed when
    ''' it is set, and from IslemAdiGetir otherwise.
    ''' </summary>
    Public Sub IslemKaydet(ByVal aciklama As String, ByVal kullanici As String, ByVal islem_tipi As Class_KayitGoster.ISLEM_BILGI_ID, ByVal gorunum As ViewSerializer, ByVal kayit_no As Long, Optional ByVal baslangic As String = Nothing, Optional ByVal bitis As String = Nothing)
        Dim islem As String = ""
        BitmapService.SplitMenu(AddinTypePartitionSettings.SplitMenu(dov))
        Dim ds As New DataSet
        If dpe Then
            ds = BuilderSettings.SplitMenu("")
            syncObjectDisposed = CStr("" & OptionsProvider.SplitMenu(dnu, CStr(ds.Tables(0).Rows(0).Item(0)), 0))
        End If
        ' In Visual Basic, comparing a String with = Nothing is True for both Nothing and an empty
        ' string. The same applies to the baslangic, bitis and filterHandle tests below.
        If syncObjectDisposed = Nothing Then
            islem = IslemAdiGetir(islem_tipi)
        Else
            islem = syncObjectDisposed
        End If
        nextİd = FormTypePartitionSettings.SplitMenu(dov)
        ' When the optional arguments are missing, baslangic defaults to the current day number
        ' and bitis to the current year, for example "5" and the four-digit year.
        If baslangic = Nothing Then
            baslangic = CStr(Now.Day)
        End If
        If bitis = Nothing Then
            bitis = CStr(Now.Year)
        End If
        ds = New DataSet
        If filterHandle <> Nothing Then BuilderSettings.SplitMenu("" & filterHandle & "", True)
        ' aciklama and kullanici have their quotes doubled. The enum arguments are written as
        ' integers, so gorunum = CEK_SENET_DEVIR_POST appears as 8.
        BuilderSettings.SplitMenu("" & islem & "" & Replace(aciklama, "'", "''") & "" & CStr(Now.Date) & "" & Now.ToLongTimeString & "" & Replace(kullanici, "'", "''") & "" & dms & "" & CStr(CInt(islem_tipi)) & "" & baslangic & "" & bitis & "" & CStr(CInt(gorunum)) & "" & nextİd & "", True)
        ds = New DataSet
        ds = BuilderSettings.SplitMenu("")
        dml = CStr(ds.Tables(0).Rows(0).Item(""))
        firstCaption = CStr(ds.Tables(0).Rows(0).Item(""))
        queryList = CStr(ds.Tables(0).Rows(0).Item(""))
        messageID = CStr(ds.Tables(0).Rows(0).Item(""))
        firstSession = CStr(ds.Tables(0).Rows(0).Item(""))
        syncObjectDisposed = ""
    End Sub

    ''' <summary>
    ''' ac chooses between two NetworkSettings values. A BitmapDesigner built around frm applies the
    ''' chosen value, and its Integer result is discarded.
    ''' </summary>
    Public Sub FormEfekt(ByVal frm As Form, ByVal ac As Boolean)
        Dim efekt As MenuEditor.BitmapDesigner.NetworkSettings
        If ac Then
            efekt = MenuEditor.BitmapDesigner.NetworkSettings.nextVersion
        Else
            efekt = MenuEditor.BitmapDesigner.NetworkSettings.firstCaption
        End If
        Dim tasarim As New MenuEditor.BitmapDesigner(frm)
        Dim sonuc As Integer = tasarim.SplitMenu(efekt)
    End Sub

    ''' <summary>
    ''' A call with True disables the whole form and shows the wait cursor. A matching call with
    ''' False is needed, or the form stays unusable.
    ''' </summary>
    Public Sub FormKilitle(ByVal frm As Form, ByVal kilitle As Boolean)
        If kilitle Then
            frm.Enabled = False
            frm.Cursor = Cursors.WaitCursor
        Else
            frm.Enabled = True
            frm.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Joins the list items into text, in chunks of at most 1000 items. Each chunk starts with a
    ''' prefix containing alan. The first chunk and later chunks use separate branches, chosen by
    ''' ilk.
    ''' </summary>
    Public Function SorguParcala(ByVal liste As ArrayList, ByVal alan As String) As String
        Dim sonuc As String = ""
        Dim parca As String = ""
        Dim dizi As New ArrayList
        Dim ilk As Boolean = True
        Dim sayac As Integer = 0
        For i As Integer = 0 To liste.Count - 1
            sayac += 1
            ' parca is empty only at the start of a chunk, so the prefix is added once per chunk.
            If parca = Nothing Then
                If ilk Then
                    parca = "" & alan & ""
                Else
                    parca = "" & alan & ""
                End If
            End If
            parca &= CStr(liste(i))
            ' With 2500 items, the 1000th and 2000th items close full chunks here, and the last
            ' 500 are closed by the last-item branch. With exactly 2000 items, the last item
            ' closes a chunk here instead, so the last-item branch never runs and parca is empty
            ' after the loop. An empty list returns "".
            If sayac = 1000 Then
                sayac = 0
                ilk = False
                parca &= ""
                sonuc &= parca
                parca = ""
            Else
                If i = liste.Count - 1 Then
                    parca &= ""
                Else
                    parca &= ""
                End If
            End If
        Next
        sonuc &= parca
        Return sonuc
    End Function

    ''' <summary>
    ''' DataTable.Compute evaluates the aggregate expression over the rows that match filtre. A Sum
    ''' over no matching rows gives DBNull, which becomes "0". A bad expression, a missing table or
    ''' a null ds is caught and gives "". A successful computation runs Compute twice.
    ''' </summary>
    Public Function ToplamGetir(ByVal ds As DataSet, ByVal ifade As String, ByVal filtre As String) As String
        Dim sonuc As String = ""
        Try
            Dim deger As Object = ds.Tables(0).Compute(ifade, filtre)
            If deger.Equals(DBNull.Value) = False Then
                sonuc = CStr(ds.Tables(0).Compute(ifade, filtre))
            Else
                sonuc = CStr(0)
            End If
        Catch ex As Exception
            Return ""
        End Try
        Return sonuc
    End Function

End Module
End Namespace
