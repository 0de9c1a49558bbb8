' Sets up a form whose handlers load lookup data, run a filtered query and act on its results.
' SplitMenu binds four combo boxes through the shared bgc helper and fills two more controls from
' further queries. ClearContext reads those same controls, runs the main query and hands the
' DataSet to Listele. AddPage sends a list of strings and bgd to SelectionLoader.doq with the
' print settings from SelectionLoader.dog. ResolveMenu looks up the key held by one control and
' opens a view through XmlFileConverterConditionTable. BuildActivator and DisableSolution each set
' a shared selection mode and then show a picker form.
Imports System.Data
Imports FirebirdSql.Data.FirebirdClient
Imports System.ComponentModel
Imports ElleFen
Namespace TorvoRio
Partial Public Class RAPOR_STOK_HAREKETLER
    Inherits Form

    Private nextVersion As IContainer
    ''' <summary>
    ''' One helper instance for the whole form: RegistrySet gets it when each combo is bound, and
    ''' DirectoryStack gets it when AddPage formats values from bgd.
    ''' </summary>
    Dim bgc As New Class1
    ''' <summary>
    ''' AddPage compares this DataSet by reference with LineAttributePartitionSettings.nextVersion
    ''' before reading it, so while it still equals that value AddPage does nothing.
    ''' </summary>
    Dim bgd As DataSet

#Region "KISAYOL TUŞLARI"

    ''' <summary>
    ''' Load-time setup handler. It binds four combo boxes with one repeated block each, clears a
    ''' one-shot flag, and fills two more controls from further queries. The blocks run one after
    ''' another, and each one reassigns cmb and v3 for the next combo.
    ''' </summary>
    Private Sub SplitMenu(e As Object, m As EventArgs)
        SelectionLoader.FormEfekt(Me, IconSet.SplitMenu(233024) <> 0)
        ' The three setup helpers get SelectionLoader.dor and the control from
        ' XmlFileProviderProjectScope before any combo data is loaded.
        ClientContextConditionTable.SplitMenu(SelectionLoader.dor, Me, XmlFileProviderProjectScope.SplitMenu(Me))
        DeviceTypeConditionTable.SplitMenu(SelectionLoader.dor, Me)
        ActivityLayoutConditionTable.SplitMenu(SelectionLoader.dor, XmlFileProviderProjectScope.SplitMenu(Me))
        ' v3 gets a fresh DataSet and then the query result replaces it straight away, so each
        ' combo is bound to the result of its own query only.
        Dim v3 As DataSet = SymbolScope.SplitMenu()
        v3 = BuilderSettings.SplitMenu(NodeService.SplitMenu(407660))
        ReferenceToken.SplitMenu(TextFileService.SplitMenu(FunctionStackProjectScope.SplitMenu(Me)))
        Dim v4 As Integer = MenuLayout.SplitMenu(TextFileService.SplitMenu(FunctionStackProjectScope.SplitMenu(Me)), "")
        Dim cmb As ComboBox = FunctionStackProjectScope.SplitMenu(Me)
        ' RegistrySet binds the combo to v3 through bgc, with a key string and two flags. The
        ' flags are looked up separately for each combo, so the four combos can differ in these
        ' options.
        RegistrySet.SplitMenu(bgc, cmb, v3, NodeService.SplitMenu(78084), IconSet.SplitMenu(233028) <> 0, IconSet.SplitMenu(233032) <> 0)
        ' What DeviceLoaderPartitionSettings reads from the bound combo goes to a receiver used
        ' only for this combo. The other three blocks use their own receivers: PartitionFactory,
        ' IconTable and ClientProvider.
        GroupManagerProjectScope.SplitMenu(Me, DeviceLoaderPartitionSettings.SplitMenu(cmb))
        Line.SplitMenu(FunctionStackProjectScope.SplitMenu(Me), IconSet.SplitMenu(233036))
        ' Second combo block. From here on cmb refers to the ProcessEventArgsProjectScope combo,
        ' so any code that still means the first combo must run above this line.
        v3 = SymbolScope.SplitMenu()
        v3 = BuilderSettings.SplitMenu(NodeService.SplitMenu(407812))
        ReferenceToken.SplitMenu(TextFileService.SplitMenu(ProcessEventArgsProjectScope.SplitMenu(Me)))
        Dim v5 As Integer = MenuLayout.SplitMenu(TextFileService.SplitMenu(ProcessEventArgsProjectScope.SplitMenu(Me)), "")
        cmb = ProcessEventArgsProjectScope.SplitMenu(Me)
        RegistrySet.SplitMenu(bgc, cmb, v3, NodeService.SplitMenu(78945), IconSet.SplitMenu(233040) <> 0, IconSet.SplitMenu(233044) <> 0)
        PartitionFactoryProjectScope.SplitMenu(Me, DeviceLoaderPartitionSettings.SplitMenu(cmb))
        Line.SplitMenu(ProcessEventArgsProjectScope.SplitMenu(Me), IconSet.SplitMenu(233048))
        v3 = SymbolScope.SplitMenu()
        v3 = BuilderSettings.SplitMenu(NodeService.SplitMenu(407962))
        ReferenceToken.SplitMenu(TextFileService.SplitMenu(DatabaseAttributeProjectScope.SplitMenu(Me)))
        Dim v6 As Integer = MenuLayout.SplitMenu(TextFileService.SplitMenu(DatabaseAttributeProjectScope.SplitMenu(Me)), "")
        cmb = DatabaseAttributeProjectScope.SplitMenu(Me)
        RegistrySet.SplitMenu(bgc, cmb, v3, NodeService.SplitMenu(75509), IconSet.SplitMenu(233052) <> 0, IconSet.SplitMenu(233056) <> 0)
        IconTableProjectScope.SplitMenu(Me, DeviceLoaderPartitionSettings.SplitMenu(cmb))
        Line.SplitMenu(DatabaseAttributeProjectScope.SplitMenu(Me), IconSet.SplitMenu(233060))
        v3 = SymbolScope.SplitMenu()
        v3 = BuilderSettings.SplitMenu(NodeService.SplitMenu(408340))
        ReferenceToken.SplitMenu(TextFileService.SplitMenu(DeviceTreeProjectScope.SplitMenu(Me)))
        Dim v7 As Integer = MenuLayout.SplitMenu(TextFileService.SplitMenu(DeviceTreeProjectScope.SplitMenu(Me)), "")
        cmb = DeviceTreeProjectScope.SplitMenu(Me)
        RegistrySet.SplitMenu(bgc, cmb, v3, NodeService.SplitMenu(75482), IconSet.SplitMenu(233064) <> 0, IconSet.SplitMenu(233068) <> 0)
        ClientProviderProjectScope.SplitMenu(Me, DeviceLoaderPartitionSettings.SplitMenu(cmb))
        Line.SplitMenu(DeviceTreeProjectScope.SplitMenu(Me), IconSet.SplitMenu(233072))
        ' If(...,1,0) turns the Boolean into 1 or 0 so it can be compared with the looked-up
        ' integer. With the flag True the left side is 1, so the branch runs only when that lookup
        ' also returns 1.
        If If(RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN, 1, 0) = IconSet.SplitMenu(233076) Then
            ConditionScope.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me), ConditionScope.message)
            ' The flag is reassigned inside the branch, so whether the ConditionScope call runs
            ' again on a later load depends on the value it gets here.
            RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN = IconSet.SplitMenu(233080) <> 0
        End If
        Line.SplitMenu(DialogSettingsProjectScope.SplitMenu(Me), IconSet.SplitMenu(233084))
        Dim v8 As DataSet = SymbolScope.SplitMenu()
        v8 = BuilderSettings.SplitMenu(NodeService.SplitMenu(408718))
        ' The control is filled only when the row count taken from v8 is greater than the
        ' looked-up threshold. Otherwise it keeps whatever it held before.
        If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233088)))) > IconSet.SplitMenu(233092) Then
            ' The row from ContextSet is passed to EmulatorProvider with a position, and
            ' DomainInfo then sets two values on the same table before the control is pointed at
            ' it.
            Dim v9 As DataRow = ContextSet.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233096)))
            EmulatorProvider.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233100))), v9, IconSet.SplitMenu(233104))
            DomainInfo.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233108))), IconSet.SplitMenu(233112)), NodeService.SplitMenu(16251), NodeService.SplitMenu(8740))
            DomainInfo.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233116))), IconSet.SplitMenu(233120)), NodeService.SplitMenu(50178), "")
            ConnectionSet.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v8), IconSet.SplitMenu(233124)))
            DomainSettings.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me), NodeService.SplitMenu(50178))
            PackageStack.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me), NodeService.SplitMenu(16251))
            ' After binding, the control is set to
            ' SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID, so an earlier selection carries
            ' over into this control.
            PluginDictionary.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me), SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID)
        End If
        ' v10 starts as DriveDesignerPartitionSettings.nextVersion and changes only inside the If
        ' below, when the second query passes the same kind of row-count check.
        Dim v10 As DataRow = DriveDesignerPartitionSettings.nextVersion
        Dim v11 As DataSet = SymbolScope.SplitMenu()
        v11 = BuilderSettings.SplitMenu(NodeService.SplitMenu(408835))
        If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233128)))) > IconSet.SplitMenu(233132) Then
            v10 = ContextSet.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233136)))
            EmulatorProvider.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233140))), v10, IconSet.SplitMenu(233144))
            DomainInfo.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233148))), IconSet.SplitMenu(233152)), NodeService.SplitMenu(8725), NodeService.SplitMenu(8740))
            DomainInfo.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233156))), IconSet.SplitMenu(233160)), NodeService.SplitMenu(8743), "")
            ConnectionSet.SplitMenu(ActionSetProjectScope.SplitMenu(Me), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v11), IconSet.SplitMenu(233164)))
            DomainSettings.SplitMenu(ActionSetProjectScope.SplitMenu(Me), NodeService.SplitMenu(8743))
            PackageStack.SplitMenu(ActionSetProjectScope.SplitMenu(Me), NodeService.SplitMenu(8725))
            Line.SplitMenu(ActionSetProjectScope.SplitMenu(Me), IconSet.SplitMenu(233168))
        End If
    End Sub
    ''' <summary>
    ''' Runs the main query. Each of the filter strings starts at a default and is overwritten only
    ''' when its control passes a check. The form is locked around the query, and the result goes to
    ''' Listele.
    ''' </summary>
    Private Sub ClearContext(e As Object, m As EventArgs)
        ' v12 and v13 keep the default unless the CommandInvokerProjectScope check passes. Then
        ' both are read from their controls together, so they are set as a pair.
        Dim v12 As String = ProjectTypePartitionSettings.nextVersion
        Dim v13 As String = ProjectTypePartitionSettings.nextVersion
        If PcitureContext.SplitMenu(CommandInvokerProjectScope.SplitMenu(Me)) Then
            v12 = DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(DomainTokenProjectScope.SplitMenu(Me))))
            v13 = DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxTypeProjectScope.SplitMenu(Me))))
        End If
        Dim v14 As String = ProjectTypePartitionSettings.nextVersion
        ' v14 is read from the MemoryOptionsProjectScope control only when the
        ' PathManager/EditorSettings/WindowToken check on its value passes. Otherwise the default
        ' goes to the query.
        If WindowToken.SplitMenu(EditorSettings.SplitMenu(PathManager.SplitMenu(MenuSite.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me)), IconSet.SplitMenu(233172), IconSet.SplitMenu(233176) <> 0))) Then
            v14 = Selection.SplitMenu(MenuSite.SplitMenu(MemoryOptionsProjectScope.SplitMenu(Me)))
        End If
        Dim v15 As String = ProjectTypePartitionSettings.nextVersion
        ' v15 maps the DialogSettingsProjectScope value to one of two strings. If it matches
        ' neither looked-up value, for example a third option, v15 stays at the
        ' ProjectTypePartitionSettings.nextVersion default.
        If ActivatorContext.SplitMenu(DialogSettingsProjectScope.SplitMenu(Me)) = IconSet.SplitMenu(233180) Then
            v15 = NodeService.SplitMenu(265442)
        ElseIf ActivatorContext.SplitMenu(DialogSettingsProjectScope.SplitMenu(Me)) = IconSet.SplitMenu(233184) Then
            v15 = NodeService.SplitMenu(265595)
        End If
        Dim v16 As String = ProjectTypePartitionSettings.nextVersion
        ' v16 follows the same rule as v14, but for the ActionSetProjectScope control filled at
        ' the end of SplitMenu.
        If WindowToken.SplitMenu(EditorSettings.SplitMenu(PathManager.SplitMenu(MenuSite.SplitMenu(ActionSetProjectScope.SplitMenu(Me)), IconSet.SplitMenu(233188), IconSet.SplitMenu(233192) <> 0))) Then
            v16 = Selection.SplitMenu(MenuSite.SplitMenu(ActionSetProjectScope.SplitMenu(Me)))
        End If
        Dim v17 As DataSet = SymbolScope.SplitMenu()
        ' FormKilitle is called here and again after Listele, with two separately looked-up flags,
        ' so the query and listing run between the two calls.
        SelectionLoader.FormKilitle(Me, IconSet.SplitMenu(233196) <> 0)
        ' The arguments are positional. The three ClientLayout combo values, v15, the
        ' FunctionStackProjectScope value and v16 must stay in this order, or the values reach the
        ' wrong parameters with no compile error.
        v17 = NetworkListProjectScope.SplitMenu(SelectionLoader.dpb, v12, v13, v14, AssemblyInfo.SplitMenu(BitmapContextProjectScope.SplitMenu(Me)), ClientLayout.SplitMenu(ProcessEventArgsProjectScope.SplitMenu(Me)), ClientLayout.SplitMenu(DatabaseAttributeProjectScope.SplitMenu(Me)), ClientLayout.SplitMenu(DeviceTreeProjectScope.SplitMenu(Me)), v15, ClientLayout.SplitMenu(FunctionStackProjectScope.SplitMenu(Me)), v16, AssemblyInfo.SplitMenu(ClientServiceProjectScope.SplitMenu(Me)), AssemblyInfo.SplitMenu(NodeListProjectScope.SplitMenu(Me)))
        ' The query result goes to Listele, which takes the DataSet, not back into this
        ' handler.
        Listele(v17)
        ' If the query or Listele throws, this second FormKilitle call is skipped, because there
        ' is no Try/Finally around it.
        SelectionLoader.FormKilitle(Me, IconSet.SplitMenu(233200) <> 0)
    End Sub
    ''' <summary>
    ''' Sets StubFactory.cbc before showing STOK_SEC, so the picker can read the mode value when it
    ''' opens.
    ''' </summary>
    Private Sub BuildActivator(e As Object, m As EventArgs)
        StubFactory.cbc = CType(IconSet.SplitMenu(233204), StubFactory.OptionsEditor)
        Dim set0 As DialogResult = ActivityTable.SplitMenu(My.Forms.STOK_SEC)
    End Sub
    ''' <summary>
    ''' Works like BuildActivator, but sets StoreFactory.SeciliDockingPaneSettings and then shows
    ''' CARI_SEC.
    ''' </summary>
    Private Sub DisableSolution(e As Object, m As EventArgs)
        StoreFactory.SeciliDockingPaneSettings = CType(IconSet.SplitMenu(233208), StoreFactory.DockingPaneSettings)
        Dim set0 As DialogResult = ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub
#End Region

    ''' <summary>
    ''' The If/ElseIf chain stops at the first test that matches. An empty bgd or a row count equal
    ''' to the lookup does nothing. The SelectionLoader.dof check shows a message instead. Only the
    ''' Else branch builds the list and hands it on.
    ''' </summary>
    Private Sub AddPage(e As Object, m As EventArgs)
        If bgd Is LineAttributePartitionSettings.nextVersion Then
        ElseIf ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233212)))) = IconSet.SplitMenu(233216) Then
        ElseIf If(TemplateEditorProjectScope.SplitMenu(SelectionLoader.dof), 1, 0) = IconSet.SplitMenu(233220) Then
            ' The message box result is not used afterwards, so this branch only informs the user
            ' and goes no further.
            Dim result As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(408958), IconSet.SplitMenu(233224), FormCollectionPartitionSettings.nextVersion)
        Else
            ' Order matters in v19: first the value from the XmlFileProviderProjectScope control,
            ' then seven formatted values taken from bgd, each with its own column key.
            Dim v19 As List(Of String) = LineResolver.SplitMenu()
            StreamDictionary.SplitMenu(v19, FunctionInvoker.SplitMenu(ImageSettings.SplitMenu(DockingPaneInvoker.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me)))))
            ' Each entry takes one value from bgd's table through TreeNodeProvider, with "" as the
            ' fallback. DirectoryStack then formats it through bgc with a FORMATLAMATIPI mode
            ' looked up for that entry.
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233228)), NodeService.SplitMenu(409039), "")), CType(IconSet.SplitMenu(233232), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233236)), NodeService.SplitMenu(409102), "")), CType(IconSet.SplitMenu(233240), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233244)), NodeService.SplitMenu(409165), "")), CType(IconSet.SplitMenu(233248), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233252)), NodeService.SplitMenu(409232), "")), CType(IconSet.SplitMenu(233256), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233260)), NodeService.SplitMenu(409301), "")), CType(IconSet.SplitMenu(233264), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233268)), NodeService.SplitMenu(409368), "")), CType(IconSet.SplitMenu(233272), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233276)), NodeService.SplitMenu(409437), "")), CType(IconSet.SplitMenu(233280), Class1.FORMATLAMATIPI))))
            StreamDictionary.SplitMenu(v19, Selection.SplitMenu(DirectoryStack.SplitMenu(bgc, Selection.SplitMenu(TreeNodeProvider.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(bgd), IconSet.SplitMenu(233284)), NodeService.SplitMenu(409510), "")), CType(IconSet.SplitMenu(233288), Class1.FORMATLAMATIPI))))
            ' bgd, the list and SelectionLoader.dog's printer, copy count and preference go to
            ' SelectionLoader.doq. If the copy count is fractional, CInt rounds halves to even, so
            ' 2.5 becomes 2. A value outside Int32 range throws OverflowException.
            SelectionLoader.doq.SplitMenu(bgd, NodeService.SplitMenu(409585), PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(409622)), v19, NodeService.SplitMenu(409687), SelectionLoader.dog.ISLEMLER_YAZICI, CInt(SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, WindowSetPartitionSettings.nextVersion)
        End If
    End Sub
    ''' <summary>
    ''' Works on the key from the control behind XmlFileProviderProjectScope. Three early checks
    ''' each do nothing. After them, KayitVarMi decides which of two queries runs.
    ''' </summary>
    Private Sub ResolveMenu(e As Object, m As EventArgs)
        ' Each of the three empty branches ends the handler quietly: an empty text value, a
        ' MenuTable state, or a ConnectionInfo test on the selected value.
        If ImageSettings.SplitMenu(DockingPaneInvoker.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))) = IconSet.SplitMenu(233292) Then
        ElseIf MenuTable.SplitMenu(TreeNodeOptionsConditionTable.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))) = IconSet.SplitMenu(233296) Then
        ElseIf ConnectionInfo.SplitMenu(DiskManager.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(BookmarkEventArgsConditionTable.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))), IconSet.SplitMenu(233300))), Nothing, IconSet.SplitMenu(233304) <> 0) Then
        Else
            Dim v20 As DataSet = SymbolScope.SplitMenu()
            ' The existence check uses the same key expression that the queries below build their
            ' SQL from, so a change to how the key is read must be made in all three places.
            If SelectionLoader.KayitVarMi(NodeService.SplitMenu(167945), Selection.SplitMenu(DiskManager.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(BookmarkEventArgsConditionTable.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))), IconSet.SplitMenu(233308)))), NodeService.SplitMenu(77973)) Then
                ' The key is joined to the query text with LineManager, which runs twice, and ""
                ' is the fallback.
                v20 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(409750), DiskManager.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(BookmarkEventArgsConditionTable.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))), IconSet.SplitMenu(233312)))), "")))
                ' If the row count equals the looked-up value, the user gets a message and nothing
                ' is opened.
                If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v20), IconSet.SplitMenu(233316)))) = IconSet.SplitMenu(233320) Then
                    Dim result3 As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(325668), IconSet.SplitMenu(233324), FormCollectionPartitionSettings.nextVersion)
                Else
                    ' When a record exists, the view gets a string from the first row plus a
                    ' MUDAHALE_TIPI mode. Both come from the same row that supplies the
                    ' NetworkQueue value.
                    XmlFileConverterConditionTable.SplitMenu(SelectionLoader.dou, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v20), IconSet.SplitMenu(233328))), IconSet.SplitMenu(233332)), NodeService.SplitMenu(61021))), CType(IconSet.SplitMenu(233336), Class_KayitGoster.MUDAHALE_TIPI), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v20), IconSet.SplitMenu(233340))), IconSet.SplitMenu(233344)), NodeService.SplitMenu(57727))))
                End If
            Else
                ' When KayitVarMi finds no record, a second query built from the same key runs. If
                ' it returns no match, the same message as above is shown.
                v20 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(410044), DiskManager.SplitMenu(Partition.SplitMenu(DiskTree.SplitMenu(BookmarkEventArgsConditionTable.SplitMenu(XmlFileProviderProjectScope.SplitMenu(Me))), IconSet.SplitMenu(233348)))), "")))
                If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v20), IconSet.SplitMenu(233352)))) = IconSet.SplitMenu(233356) Then
                    Dim result4 As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(325668), IconSet.SplitMenu(233360), FormCollectionPartitionSettings.nextVersion)
                Else
                    ' This branch passes "" where the other passes a string taken from the row,
                    ' and it uses a separately looked-up MUDAHALE_TIPI mode.
                    XmlFileConverterConditionTable.SplitMenu(SelectionLoader.dou, "", CType(IconSet.SplitMenu(233364), Class_KayitGoster.MUDAHALE_TIPI), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(v20), IconSet.SplitMenu(233368))), IconSet.SplitMenu(233372)), NodeService.SplitMenu(57727))))
                End If
            End If
        End If
    End Sub
End Class
End Namespace
