' Three procedures read the values currently held by the default instance of the KASA_HAREKET_EKLE
' form and pass them through a fixed sequence of helper calls. Each one first gets a number from
' SelectionLoader.SonNumaraGetir, stores it in the shared SelectionLoader.dpd and hands it to
' SelectionLoader.IslemKaydet. Each then loads DataSets keyed by its Long arguments and by form
' values. Values are pulled out of those DataSets by one repeated chain of calls and passed, with
' form fields, to helpers that take SelectionLoader.doi or SelectionLoader.doj. ClearContext uses
' only doi, while JoinToolbox and CleanClient also take pcust and repeat the pattern against doj.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_KasaHareket

#Region "Cariye Transfer - Ödeme - Tahsilat"

    ''' <summary>
    ''' pShortName serves both as the argument for the number stored in SelectionLoader.dpd and as
    ''' the key of the first DataSet. Only calls against SelectionLoader.doi are made here.
    ''' </summary>
    Friend Sub ClearContext(ByVal pShortName As Long)

        ' My.Forms returns the project's default form instance, so every value read through dc
        ' comes from whatever that form holds at call time. The form must already be filled before
        ' any of these procedures runs.
        Dim dc As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' The number goes into the shared field SelectionLoader.dpd, and the next line reads it
        ' back from there. These two steps must stay together and in this order, with nothing
        ' changing dpd between them.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(pShortName, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        ' Only the first argument differs among the three procedures (251581 here, 208962 and
        ' 209151 in the others). The other arguments are the same in each.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(251581), NodeService.SplitMenu(251198), IconSet.SplitMenu(87064), IconSet.SplitMenu(87068), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)


        Dim _ds As DataSet = SymbolScope.SplitMenu
        ' StubList.SplitMenu combines three pieces, the middle one built from pShortName by
        ' DeviceResolver.SplitMenu. BuilderSettings.SplitMenu then turns the result into the
        ' DataSet that the later calls read. The same first piece and key appear in all three
        ' procedures.
        _ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(pShortName), NodeService.SplitMenu(2067)))

        ' Each argument taken from _ds goes through the same nesting: OptionsManager,
        ' DirectoryContext, FileStream, PartitionInvoker, PcitureQueue, then NetworkQueue or
        ' Selection. Only the IconSet and NodeService constants change. One value is passed
        ' directly, and the other is first combined with nextVersion by RegistryQueue.SplitMenu.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87072))), IconSet.SplitMenu(87076)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87080))), IconSet.SplitMenu(87084)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(87088))

        ' _baslik is read only by the AssemblyHelper call below. In that argument position,
        ' JoinToolbox passes NodeService.SplitMenu(60175) and CleanClient passes
        ' NodeService.SplitMenu(59597).
        Dim _baslik As String = NodeService.SplitMenu(202941)
        Dim _ds2 As DataSet = SymbolScope.SplitMenu
        ' Each apostrophe in the ActionContext.SplitMenu(dc) text is doubled before
        ' LineManager.SplitMenu places it between two constant pieces. For example, a value such
        ' as O'Neil is passed on as O''Neil, so the quote does not end a single-quoted literal
        ' early.
        _ds2 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(dc)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        ' This call has the same shape as the one above but takes its values from the form. The
        ' first value is the ActionContext text without the Replace, and the value combined with
        ' nextVersion comes from ActivatorList.SplitMenu(dc).
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(dc))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), IconSet.SplitMenu(87092))

        ' This call mixes three sources. Two values come from _ds. The form date DT_TARIH is
        ' passed through PageStack, FileManager and DriveEditor and then joined by StubList with a
        ' PageDictionary value. The last three arguments all read _ds2, so _ds2 must be loaded
        ' before this line.
        AssemblyHelper.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87096))), IconSet.SplitMenu(87100)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(dc.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(dc)))), SelectionLoader.firstCaption, _baslik, AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(dc)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87104))), IconSet.SplitMenu(87108)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87112))), IconSet.SplitMenu(87116)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87120))), IconSet.SplitMenu(87124)), NodeService.SplitMenu(52233))))

        ' This reassignment changes only the local variable. The instance held by My.Forms and its
        ' field values stay as they are.
        dc = LineTablePartitionSettings.nextVersion

    End Sub

    ''' <summary>
    ''' The flow matches ClearContext for pShortName, plus a second DataSet keyed by pcust.
    ''' MenuSettings and PageProvider calls use SelectionLoader.doi, while ProjectDictionary and
    ''' ServerOptions calls use SelectionLoader.doj.
    ''' </summary>
    Friend Sub JoinToolbox(ByVal pShortName As Long, ByVal pcust As Long)

        Dim dc As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' As in the other procedures, the number is requested for pShortName, not for pcust, even
        ' though later steps also post against doj.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(pShortName, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208962), NodeService.SplitMenu(251198), IconSet.SplitMenu(87128), IconSet.SplitMenu(87132), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim _ds As DataSet = SymbolScope.SplitMenu
        _ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(pShortName), NodeService.SplitMenu(2067)))

        Dim _ds2 As DataSet = SymbolScope.SplitMenu
        ' The pcust DataSet uses a different first piece (251630) but the same closing piece as
        ' _ds. _ds2 is read both by the ProjectDictionary call below and by the final
        ' ServerOptions call, so it has to stay loaded until the end.
        _ds2 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251630), DeviceResolver.SplitMenu(pcust), NodeService.SplitMenu(2067)))

        ' This mirrors the first DockingPaneList call in ClearContext, with MenuSettings in its
        ' place. The combined value uses NodeService.SplitMenu(86163) instead of 61231.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87136))), IconSet.SplitMenu(87140)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87144))), IconSet.SplitMenu(87148)), NodeService.SplitMenu(86163)))), IconSet.SplitMenu(87152))

        ' This is the doj counterpart of the call above, fed from _ds2. It uses
        ' NodeService.SplitMenu(8725) where the doi calls use 26465.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87156))), IconSet.SplitMenu(87160)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87164))), IconSet.SplitMenu(87168)), NodeService.SplitMenu(84227)))), IconSet.SplitMenu(87172))

        Dim _ds3 As DataSet = SymbolScope.SplitMenu
        ' This DataSet is built the same way as _ds2 in ClearContext, including the doubled
        ' apostrophes in the ActionContext form value.
        _ds3 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(dc)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        ' This form-fed doi call matches its ClearContext counterpart except for the final IconSet
        ' constant.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(dc))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), IconSet.SplitMenu(87176))

        ' Its last three arguments come from _ds3, so _ds3 must be loaded before this line. The
        ' caption slot receives NodeService.SplitMenu(60175).
        PageProvider.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87180))), IconSet.SplitMenu(87184)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(dc.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(dc)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60175), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(dc)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87188))), IconSet.SplitMenu(87192)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87196))), IconSet.SplitMenu(87200)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87204))), IconSet.SplitMenu(87208)), NodeService.SplitMenu(52233))))

        Dim _ds4 As DataSet = SymbolScope.SplitMenu
        ' Unlike _ds3, the PackageList form value is joined without doubling apostrophes. Only one
        ' LineManager call is applied, so no NodeService.SplitMenu(2067) piece is added.
        _ds4 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59620), MenuSite.SplitMenu(PackageList.SplitMenu(dc)))))

        ' This is the doj counterpart of the form-fed call, keyed by the PackageList value instead
        ' of the ActionContext value.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PackageList.SplitMenu(dc))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), IconSet.SplitMenu(87212))

        ' Its first two values come from _ds2 and its last three from _ds4, so both DataSets must
        ' be loaded first. The date, caption and form values are the same ones passed to
        ' PageProvider.
        ServerOptions.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87216))), IconSet.SplitMenu(87220)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(dc.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(dc)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60175), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(dc)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87224))), IconSet.SplitMenu(87228)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87232))), IconSet.SplitMenu(87236)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87240))), IconSet.SplitMenu(87244)), NodeService.SplitMenu(8743))))

        ' Only the local reference changes here.
        dc = LineTablePartitionSettings.nextVersion

    End Sub

    ''' <summary>
    ''' The structure matches JoinToolbox but uses the helpers DockingPaneList, AssemblyHelper,
    ''' AssistantQueue and PluginHelper. It also differs in the first IslemKaydet argument and in
    ''' several constants.
    ''' </summary>
    Friend Sub CleanClient(ByVal pShortName As Long, ByVal pcust As Long)

        Dim dc As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE

        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(pShortName, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        ' dpd must still hold the number fetched on the line above when IslemKaydet reads it.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(209151), NodeService.SplitMenu(251198), IconSet.SplitMenu(87248), IconSet.SplitMenu(87252), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim _ds As DataSet = SymbolScope.SplitMenu
        _ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(pShortName), NodeService.SplitMenu(2067)))

        Dim _ds2 As DataSet = SymbolScope.SplitMenu
        ' This load is identical to _ds2 in JoinToolbox.
        _ds2 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251630), DeviceResolver.SplitMenu(pcust), NodeService.SplitMenu(2067)))

        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87256))), IconSet.SplitMenu(87260)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87264))), IconSet.SplitMenu(87268)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(87272))

        ' This doj call is fed from _ds2. The combined value reads NodeService.SplitMenu(62207)
        ' where JoinToolbox reads 84227.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87276))), IconSet.SplitMenu(87280)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87284))), IconSet.SplitMenu(87288)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(87292))

        Dim _ds3 As DataSet = SymbolScope.SplitMenu
        ' The first piece here is NodeService.SplitMenu(204157), whereas the other two procedures
        ' use 59482. Apostrophes are doubled in the same way.
        _ds3 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(204157), MenuSite.SplitMenu(ActionContext.SplitMenu(dc)).Replace("'", "''")), NodeService.SplitMenu(2067))))

        ' This form-fed doi call has the same shape as the one in ClearContext.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(dc))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), IconSet.SplitMenu(87296))

        ' NodeService.SplitMenu(59597) goes in the slot where ClearContext passes _baslik. The
        ' last three arguments read _ds3.
        AssemblyHelper.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds), IconSet.SplitMenu(87300))), IconSet.SplitMenu(87304)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(dc.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(dc)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59597), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(dc)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87308))), IconSet.SplitMenu(87312)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87316))), IconSet.SplitMenu(87320)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds3), IconSet.SplitMenu(87324))), IconSet.SplitMenu(87328)), NodeService.SplitMenu(52233))))

        Dim _ds4 As DataSet = SymbolScope.SplitMenu
        ' This is the same form-based load as _ds4 in JoinToolbox, again without doubling
        ' apostrophes.
        _ds4 = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59620), MenuSite.SplitMenu(PackageList.SplitMenu(dc)))))

        ' This is the doj counterpart of the form-fed call, keyed by the PackageList value.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PackageList.SplitMenu(dc))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), IconSet.SplitMenu(87332))

        ' This final doj call reads both _ds2 and _ds4, so it has to stay after both loads.
        PluginHelper.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds2), IconSet.SplitMenu(87336))), IconSet.SplitMenu(87340)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(dc.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(dc)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59597), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(dc)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(dc))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87344))), IconSet.SplitMenu(87348)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87352))), IconSet.SplitMenu(87356)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(_ds4), IconSet.SplitMenu(87360))), IconSet.SplitMenu(87364)), NodeService.SplitMenu(8743))))

        ' As in the other procedures, this affects only the local variable dc.
        dc = LineTablePartitionSettings.nextVersion

    End Sub

#End Region

End Class
End Namespace
