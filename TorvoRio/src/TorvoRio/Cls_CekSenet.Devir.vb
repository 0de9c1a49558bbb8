' Provides two Cls_CekSenet routines, SplitMenu and ClearContext, that share one shape. Each logs
' an action through SelectionLoader.IslemKaydet and loads DataSets keyed by CAR_MON_ID or PRJ_ID.
' It then passes values from those DataSets and from the CEK_SENET_IADE form to two calls against
' SelectionLoader.doj. Last, it writes a CEK_SENET_DURUMU status and one more record for
' CAR_MON_ID against SelectionLoader.doo. The trnsct flag picks which of two paths runs, and the
' path decides which DataSet feeds each call. Every value is read out of a DataSet that must
' already be loaded, so each load comes before the calls that read it.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_CekSenet


    ''' <summary>
    ''' Nothing is returned; every effect goes through the called helpers. When trnsct is False, the
    ''' data is read from a DataSet keyed by CAR_MON_ID. When it is True, the data comes from
    ''' DataSets built from PRJ_ID. Both paths finish by writing Devir_Cari_Teslim and the doo
    ''' record for CAR_MON_ID.
    ''' </summary>
    Friend Sub SplitMenu(ByVal CAR_MON_ID As Int64, ByVal PRJ_ID As Int64, ByVal trnsct As Boolean)

        ' My.Forms returns the application's default CEK_SENET_IADE instance, creating it if none
        ' exists yet, so the form-derived arguments below reflect that shared form's current
        ' state.
        Dim CARI_DEVIR As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
        ' VB converts False to 0 and True to -1, so this test holds only when trnsct is False.
        ' Together with the ElseIf it covers both values, so exactly one path runs.
        If trnsct = 0 Then
            ' The action is logged before any data is loaded, with the Class_KayitGoster id and
            ' ViewSerializer value that mark this path. The key 212403 is shared by all four log
            ' calls in this class.
            SelectionLoader.IslemKaydet(NodeService.SplitMenu(218104), NodeService.SplitMenu(212403), Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET_DEVIR_CIKIS, SelectionLoader.ViewSerializer.CEK_SENET_DEVIR_ADDED, IconSet.SplitMenu(71140), Nothing, ProjectTypePartitionSettings.nextVersion)
            Dim DT As DataSet = SymbolScope.SplitMenu()
            ' DT is keyed by CAR_MON_ID, and every DataSet-derived argument of the two doj calls
            ' below is read out of it.
            DT = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218149), DeviceResolver.SplitMenu(CAR_MON_ID)) & "")
            ' Each value is pulled out of DT by the same nested chain, and only the IconSet and
            ' NodeService keys change. For example, the first argument uses keys 71144, 71148 and
            ' 62166 and then passes through NetworkQueue. The fourth wraps a 90877 lookup in
            ' RegistryQueue together with nextVersion.
            ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71144))), IconSet.SplitMenu(71148)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71152))), IconSet.SplitMenu(71156)), NodeService.SplitMenu(90877)))), IconSet.SplitMenu(71160) <> False)
            ' The form supplies the first built argument and the AssemblyInfo one; the rest come
            ' from DT. This call reuses the 62166 and 90877 lookups from the previous line, so
            ' both doj calls receive matching values.
            ConditionResolver.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(CARI_DEVIR)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(CARI_DEVIR)))), SelectionLoader.firstCaption, NodeService.SplitMenu(218443), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(CARI_DEVIR)), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71164))), IconSet.SplitMenu(71168)), NodeService.SplitMenu(90877)))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71172))), IconSet.SplitMenu(71176)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71180))), IconSet.SplitMenu(71184)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71188))), IconSet.SplitMenu(71192)), NodeService.SplitMenu(79175))))

            ' The status is set only after both postings have been issued. The same
            ' Devir_Cari_Teslim value is used in both branches of this method; ClearContext sets a
            ' returned status instead.
            PluginSerializer.SplitMenu(SelectionLoader.doo, CAR_MON_ID, NodeService.SplitMenu(40773), Class_SQL_CekSenet.CEK_SENET_DURUMU.Devir_Cari_Teslim)

            Dim DT3 As DataSet = SymbolScope.SplitMenu()
            ' DT3 is loaded from PRJ_ID only after the status write. The same key 218474 loads DT2
            ' in the other path, so both paths build the doo record from the same project data.
            DT3 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218474), DeviceResolver.SplitMenu(PRJ_ID)))
            ' The first built argument comes from BitmapEditor rather than the form. The last
            ' three come from DT3 under the column keys 61679, 106711 and 215904.
            EditorDictionary.SplitMenu(SelectionLoader.doo, CAR_MON_ID, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71200)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71204))), IconSet.SplitMenu(71208)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71212))), IconSet.SplitMenu(71216)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71220))), IconSet.SplitMenu(71224)), NodeService.SplitMenu(215904)))))

        ElseIf trnsct Then

            ' This path never loads a DataSet from CAR_MON_ID; that id is used only for the two
            ' doo writes at the end.
            SelectionLoader.IslemKaydet(NodeService.SplitMenu(218636), NodeService.SplitMenu(212403), Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET_DEVIR_GIRIS, SelectionLoader.ViewSerializer.CEK_SENET_DEVIR_POST, IconSet.SplitMenu(71236), Nothing, ProjectTypePartitionSettings.nextVersion)
            Dim DT2 As DataSet = SymbolScope.SplitMenu()
            ' DT2 has to be loaded first, because DT1 is built from one of its values.
            DT2 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218474), DeviceResolver.SplitMenu(PRJ_ID)))
            Dim DT1 As DataSet = SymbolScope.SplitMenu()
            ' DT1 is loaded by combining a fixed lookup with the 57727 value read from DT2, so its
            ' contents depend entirely on what DT2 returned.
            DT1 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(218697), PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71240))), IconSet.SplitMenu(71244)), NodeService.SplitMenu(57727)))))
            ' This mirrors the first path's ProjectDictionary call, but through AssistantQueue.
            ' Here the 62166 value comes from DT1 and the RegistryQueue value from DT2 under
            ' 215904.
            AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71248))), IconSet.SplitMenu(71252)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71256))), IconSet.SplitMenu(71260)), NodeService.SplitMenu(215904)))), IconSet.SplitMenu(71264) <> False)
            ' The form-derived arguments match the first path's second doj call. The DataSet
            ' arguments come from DT2 (215904) and from DT1 (62166, 79130, 79175).
            FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(CARI_DEVIR)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(CARI_DEVIR)))), SelectionLoader.firstCaption, NodeService.SplitMenu(219017), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(CARI_DEVIR)), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71268))), IconSet.SplitMenu(71272)), NodeService.SplitMenu(215904)))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71276))), IconSet.SplitMenu(71280)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71284))), IconSet.SplitMenu(71288)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71292))), IconSet.SplitMenu(71296)), NodeService.SplitMenu(79175))))

            PluginSerializer.SplitMenu(SelectionLoader.doo, CAR_MON_ID, NodeService.SplitMenu(40773), Class_SQL_CekSenet.CEK_SENET_DURUMU.Devir_Cari_Teslim)
            ' This has the same layout as the first path's final call, but it reuses DT2 instead
            ' of loading DT3, since DT2 was loaded from the same key.
            EditorDictionary.SplitMenu(SelectionLoader.doo, CAR_MON_ID, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71304)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71308))), IconSet.SplitMenu(71312)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71316))), IconSet.SplitMenu(71320)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71324))), IconSet.SplitMenu(71328)), NodeService.SplitMenu(215904)))))

        End If
        ' This runs after either path, so the local form reference is replaced on both.
        CARI_DEVIR = CommandLayoutPartitionSettings.nextVersion
    End Sub


    ''' <summary>
    ''' The reverse counterpart of SplitMenu, matching it call for call with the same helpers and
    ''' argument layouts. It logs the DEVIR_IADE action ids and writes IPTAL_IADE_ALINDI or
    ''' IPTAL_IADE_EDILDI instead of Devir_Cari_Teslim. A change to one routine's argument layout
    ''' therefore has a counterpart in the other.
    ''' </summary>
    Friend Sub ClearContext(ByVal CAR_MON_ID As Int64, ByVal PRJ_ID As Int64, ByVal trnsct As Boolean)

        ' This is the same shared default form instance that SplitMenu reads.
        Dim CEK_CARI_DEVIR As CEK_SENET_IADE = My.Forms.CEK_SENET_IADE
        If trnsct = 0 Then

            ' The False path logs with DEVIR_IADE_CIKIS and its own description key.
            SelectionLoader.IslemKaydet(NodeService.SplitMenu(219064), NodeService.SplitMenu(212403), Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET_DEVIR_IADE_CIKIS, SelectionLoader.ViewSerializer.CEK_SENET_DEVIR_RETURN_ADDED, IconSet.SplitMenu(71344), Nothing, ProjectTypePartitionSettings.nextVersion)
            Dim DT As DataSet = SymbolScope.SplitMenu()
            ' The key differs from SplitMenu's, but the column keys read from this DataSet below
            ' are the same ones: 62166, 8725, 90877, 79130 and 79175.
            DT = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(219113), DeviceResolver.SplitMenu(CAR_MON_ID)) & "")
            ' The argument layout and column keys are those of SplitMenu's ProjectDictionary call;
            ' only the IconSet keys differ.
            ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71348))), IconSet.SplitMenu(71352)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71356))), IconSet.SplitMenu(71360)), NodeService.SplitMenu(90877)))), IconSet.SplitMenu(71364) <> False)
            ' Only the 219407 argument and the IconSet keys set this apart from the matching
            ' ConditionResolver call in SplitMenu.
            ConditionResolver.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(CEK_CARI_DEVIR)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(CEK_CARI_DEVIR)))), SelectionLoader.firstCaption, NodeService.SplitMenu(219407), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(CEK_CARI_DEVIR)), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71368))), IconSet.SplitMenu(71372)), NodeService.SplitMenu(90877)))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71376))), IconSet.SplitMenu(71380)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71384))), IconSet.SplitMenu(71388)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT), IconSet.SplitMenu(71392))), IconSet.SplitMenu(71396)), NodeService.SplitMenu(79175))))

            ' The status is written after both doj calls and before the doo record, in the same
            ' order SplitMenu uses.
            PluginSerializer.SplitMenu(SelectionLoader.doo, CAR_MON_ID, NodeService.SplitMenu(40773), Class_SQL_CekSenet.CEK_SENET_DURUMU.IPTAL_IADE_ALINDI)

            Dim DT3 As DataSet = SymbolScope.SplitMenu()
            ' DT3 is loaded under the same key as SplitMenu's project DataSet. This routine's True
            ' path instead loads its project DataSet under 219507.
            DT3 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(218474), DeviceResolver.SplitMenu(PRJ_ID)))
            ' The final doo record for CAR_MON_ID is fed from DT3 under the same three column keys
            ' as every EditorDictionary call here.
            EditorDictionary.SplitMenu(SelectionLoader.doo, CAR_MON_ID, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71404)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71408))), IconSet.SplitMenu(71412)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71416))), IconSet.SplitMenu(71420)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT3), IconSet.SplitMenu(71424))), IconSet.SplitMenu(71428)), NodeService.SplitMenu(215904)))))

        ElseIf trnsct Then

            ' As in SplitMenu's True path, CAR_MON_ID is used only for the doo writes that follow.
            SelectionLoader.IslemKaydet(NodeService.SplitMenu(219442), NodeService.SplitMenu(212403), Class_KayitGoster.ISLEM_BILGI_ID.CEK_SENET_DEVIR_IADE_GIRIS, SelectionLoader.ViewSerializer.CEK_SENET_DEVIR_RETURN_POST, IconSet.SplitMenu(71440), Nothing, ProjectTypePartitionSettings.nextVersion)
            Dim DT2 As DataSet = SymbolScope.SplitMenu()
            ' Key 219507 replaces the 218474 used elsewhere with PRJ_ID. DT1, both doj calls and
            ' the final doo record in this path all rest on this DataSet.
            DT2 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(219507), DeviceResolver.SplitMenu(PRJ_ID)))
            Dim DT1 As DataSet = SymbolScope.SplitMenu()
            ' DT1 is derived from DT2's 57727 value in the same way as in SplitMenu, but under
            ' this routine's own key.
            DT1 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(219669), PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71444))), IconSet.SplitMenu(71448)), NodeService.SplitMenu(57727)))))
            ' The 62166 value comes from DT1 and the RegistryQueue value from DT2, as in
            ' SplitMenu's AssistantQueue call.
            AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71452))), IconSet.SplitMenu(71456)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71460))), IconSet.SplitMenu(71464)), NodeService.SplitMenu(215904)))), IconSet.SplitMenu(71468) <> False)
            ' The arguments appear in the same order as SplitMenu's FunctionService call; only the
            ' 219989 argument and the IconSet keys differ.
            FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ToolboxResolver.SplitMenu(CEK_CARI_DEVIR)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(Activity.SplitMenu(CEK_CARI_DEVIR)))), SelectionLoader.firstCaption, NodeService.SplitMenu(219989), AssemblyInfo.SplitMenu(ConfigProvider.SplitMenu(CEK_CARI_DEVIR)), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71472))), IconSet.SplitMenu(71476)), NodeService.SplitMenu(215904)))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71480))), IconSet.SplitMenu(71484)), NodeService.SplitMenu(62166))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71488))), IconSet.SplitMenu(71492)), NodeService.SplitMenu(79130))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT1), IconSet.SplitMenu(71496))), IconSet.SplitMenu(71500)), NodeService.SplitMenu(79175))))

            ' The status is set after the postings: the incoming transfer's document is given
            ' back, while the other branch's outgoing one is taken back.
            PluginSerializer.SplitMenu(SelectionLoader.doo, CAR_MON_ID, NodeService.SplitMenu(40773), Class_SQL_CekSenet.CEK_SENET_DURUMU.IPTAL_IADE_EDILDI)
            ' Because DT2 is reused, this doo record comes from the 219507 DataSet, while the
            ' False path builds it from DT3.
            EditorDictionary.SplitMenu(SelectionLoader.doo, CAR_MON_ID, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu())), FunctionInvoker.SplitMenu(IconSet.SplitMenu(71508)), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71512))), IconSet.SplitMenu(71516)), NodeService.SplitMenu(61679))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71520))), IconSet.SplitMenu(71524)), NodeService.SplitMenu(106711))), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DT2), IconSet.SplitMenu(71528))), IconSet.SplitMenu(71532)), NodeService.SplitMenu(215904)))))

        End If
        ' The local form reference is replaced after whichever path ran.
        CEK_CARI_DEVIR = CommandLayoutPartitionSettings.nextVersion
    End Sub


End Class
End Namespace
