' Three Friend routines of Cls_KasaHareket each take one or two Long identifiers and follow the
' same order. They fill SelectionLoader.dpd through SonNumaraGetir, hand it to
' SelectionLoader.IslemKaydet, load a DataSet per identifier, and then issue calls against the
' shared SelectionLoader.doi using values read from those DataSets and from the default
' KASA_HAREKET_EKLE form. SaveSymbol and AddToolbar mirror each other: the helpers MenuSettings
' and PageProvider, which SaveSymbol applies to the kasayer side, serve the kasayer_cari side in
' AddToolbar, and DockingPaneList and AssemblyHelper swap the other way. BuildActivator is the
' one-identifier variant, ending in a NodeLoader call.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' Pairs the kasayer data with MenuSettings and PageProvider, and the kasayer_cari data with
    ''' DockingPaneList and AssemblyHelper. The form must already hold the user's input, because its
    ''' values feed both halves.
    ''' </summary>
    Friend Sub SaveSymbol(ByVal kasayer As Long, ByVal kasayer_cari As Long)
        ' My.Forms returns the project's default instance, so this reads whatever is on screen; if
        ' no instance exists yet, Visual Basic creates one whose controls hold their initial
        ' values.
        Dim KasaHareketKaydetForm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' dpd is shared static state on SelectionLoader and must be set before the next line,
        ' which passes it to IslemKaydet; anything else touching dpd in between would change what
        ' gets recorded.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(kasayer, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        ' The call keys (252027 here, 252078 in AddToolbar, 252129 in BuildActivator) are the only
        ' difference between the three routines' opening steps.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(252027), NodeService.SplitMenu(251198), IconSet.SplitMenu(87608), IconSet.SplitMenu(87612), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim ds, cari_ds As DataSet
        ds = SymbolScope.SplitMenu()
        ' The query text is three pieces joined by StubList, with kasayer converted by
        ' DeviceResolver in the middle. The value is spliced into the text rather than passed as a
        ' parameter.
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(kasayer), NodeService.SplitMenu(2067)))

        cari_ds = SymbolScope.SplitMenu()
        ' Uses the same query pieces as ds, only with kasayer_cari, so both DataSets have the same
        ' shape. That is why the identical lookup chains below work on either one.
        cari_ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(kasayer_cari), NodeService.SplitMenu(2067)))

        ' Each nested chain reads one value from a DataSet: OptionsManager on the DataSet, then
        ' two IconSet indices, then a NodeService key. Here the value under key 61190 goes through
        ' NetworkQueue, and the value under 86163 is combined with nextVersion by RegistryQueue.
        ' The last argument is a Boolean from an IconSet value compared with zero.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87616))), IconSet.SplitMenu(87620)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87624))), IconSet.SplitMenu(87628)), NodeService.SplitMenu(86163)))), IconSet.SplitMenu(87632) <> 0)
        ' Same shape as the previous call but reads cari_ds, and its RegistryQueue part takes the
        ' value under key 61231 instead of 86163. AddToolbar uses 61231 with ds and 86163 with
        ' cari_ds, the reverse pairing.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87636))), IconSet.SplitMenu(87640)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87644))), IconSet.SplitMenu(87648)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(87652) <> 0)


        Dim kasa_kayit_gdt As DataSet = SymbolScope.SplitMenu()

        ' Builds a query by placing the form value from ActionContext and MenuSite between two
        ' text pieces. Single quotes are doubled first, so A'B becomes A''B and stays inside the
        ' quoted literal instead of closing it.
        kasa_kayit_gdt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(KasaHareketKaydetForm)).Replace("'", "''")), NodeService.SplitMenu(2067))))
        ' Uses the same form value, here unescaped because it goes through NetworkQueue as an
        ' argument rather than into query text. It is paired with RegistryQueue of nextVersion and
        ' the form value read through ActivatorList and AssemblyInfo.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(KasaHareketKaydetForm))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), IconSet.SplitMenu(87656) <> 0)

        ' Receives, in order: doi; the ds value under 61268 and the key 61268 itself; the DT_TARIH
        ' value (through PageStack, FileManager and DriveEditor) joined by StubList with text 1259
        ' and a second form value; firstCaption; key 203447; and three kasa_kayit_gdt values under
        ' 26465, 52214 and 52233.
        PageProvider.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87660))), IconSet.SplitMenu(87664)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(KasaHareketKaydetForm.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(KasaHareketKaydetForm)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(KasaHareketKaydetForm)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87668))), IconSet.SplitMenu(87672)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87676))), IconSet.SplitMenu(87680)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87684))), IconSet.SplitMenu(87688)), NodeService.SplitMenu(52233))))


        Dim cari_kayit_gdt As DataSet
        cari_kayit_gdt = SymbolScope.SplitMenu()
        ' Same query as kasa_kayit_gdt, except the form value comes through PaneLayout instead of
        ' ActionContext, so the two lookups differ only in that input.
        cari_kayit_gdt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(PaneLayout.SplitMenu(KasaHareketKaydetForm)).Replace("'", "''")), NodeService.SplitMenu(2067))))
        ' Mirrors the MenuSettings call for kasa_kayit_gdt, using DockingPaneList and the
        ' PaneLayout form value.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PaneLayout.SplitMenu(KasaHareketKaydetForm))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), IconSet.SplitMenu(87692) <> 0)

        ' Same argument layout as the PageProvider call, but it draws on cari_ds and
        ' cari_kayit_gdt and passes key 203472 instead of 203447.
        AssemblyHelper.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87696))), IconSet.SplitMenu(87700)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(KasaHareketKaydetForm.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(KasaHareketKaydetForm)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(KasaHareketKaydetForm)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87704))), IconSet.SplitMenu(87708)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87712))), IconSet.SplitMenu(87716)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87720))), IconSet.SplitMenu(87724)), NodeService.SplitMenu(52233))))

        KasaHareketKaydetForm = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Repeats SaveSymbol step for step with its own IslemKaydet key. The helper applied to each
    ''' side is swapped: ds goes to DockingPaneList and AssemblyHelper, and cari_ds goes to
    ''' MenuSettings and PageProvider.
    ''' </summary>
    Friend Sub AddToolbar(ByVal kasayer As Long, ByVal kasayer_cari As Long)
        Dim KasaHareketKaydetForm As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' As in SaveSymbol, dpd is filled from kasayer before IslemKaydet reads it, so kasayer
        ' drives the numbering here as well.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(kasayer, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(252078), NodeService.SplitMenu(251198), IconSet.SplitMenu(87728), IconSet.SplitMenu(87732), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim ds, cari_ds As DataSet
        ds = SymbolScope.SplitMenu()
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(kasayer), NodeService.SplitMenu(2067)))

        cari_ds = SymbolScope.SplitMenu()
        cari_ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(kasayer_cari), NodeService.SplitMenu(2067)))


        ' Reads ds but uses key 61231 for the RegistryQueue part, where SaveSymbol's ds call used
        ' 86163; the key follows the helper class, not the side.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87736))), IconSet.SplitMenu(87740)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87744))), IconSet.SplitMenu(87748)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(87752) <> 0)
        ' Reads cari_ds with key 86163, which matches the MenuSettings calls elsewhere in the
        ' file.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87756))), IconSet.SplitMenu(87760)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87764))), IconSet.SplitMenu(87768)), NodeService.SplitMenu(86163)))), IconSet.SplitMenu(87772) <> 0)

        Dim kasa_kayit_gdt As DataSet = SymbolScope.SplitMenu()
        ' Same escaped query as in SaveSymbol; doubling the single quotes keeps an apostrophe in
        ' the form value from ending the literal early.
        kasa_kayit_gdt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(ActionContext.SplitMenu(KasaHareketKaydetForm)).Replace("'", "''")), NodeService.SplitMenu(2067))))
        ' The ActionContext-side update now goes through DockingPaneList, matching the helper that
        ' ds uses in this routine.
        DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ActionContext.SplitMenu(KasaHareketKaydetForm))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), IconSet.SplitMenu(87776) <> 0)

        ' AssemblyHelper with ds and kasa_kayit_gdt and key 203472; SaveSymbol sends ds to
        ' PageProvider with 203447.
        AssemblyHelper.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(87780))), IconSet.SplitMenu(87784)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(KasaHareketKaydetForm.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(KasaHareketKaydetForm)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(KasaHareketKaydetForm)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87788))), IconSet.SplitMenu(87792)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87796))), IconSet.SplitMenu(87800)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_kayit_gdt), IconSet.SplitMenu(87804))), IconSet.SplitMenu(87808)), NodeService.SplitMenu(52233))))

        Dim cari_kayit_gdt As DataSet
        cari_kayit_gdt = SymbolScope.SplitMenu()
        ' PaneLayout-based lookup, built exactly like the one in SaveSymbol.
        cari_kayit_gdt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(59482), MenuSite.SplitMenu(PaneLayout.SplitMenu(KasaHareketKaydetForm)).Replace("'", "''")), NodeService.SplitMenu(2067))))
        ' The PaneLayout-side update uses MenuSettings here, the reverse of SaveSymbol.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(MenuSite.SplitMenu(PaneLayout.SplitMenu(KasaHareketKaydetForm))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), IconSet.SplitMenu(87812) <> 0)

        ' PageProvider receives cari_ds and cari_kayit_gdt with key 203447, completing the swap of
        ' the two sides.
        PageProvider.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_ds), IconSet.SplitMenu(87816))), IconSet.SplitMenu(87820)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(KasaHareketKaydetForm.DT_TARIH))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(PageDictionary.SplitMenu(KasaHareketKaydetForm)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(XmlFileSettings.SplitMenu(KasaHareketKaydetForm)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ActivatorList.SplitMenu(KasaHareketKaydetForm))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87824))), IconSet.SplitMenu(87828)), NodeService.SplitMenu(26465))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87832))), IconSet.SplitMenu(87836)), NodeService.SplitMenu(52214))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(cari_kayit_gdt), IconSet.SplitMenu(87840))), IconSet.SplitMenu(87844)), NodeService.SplitMenu(52233))))

        KasaHareketKaydetForm = LineTablePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Takes a single identifier and does not touch the form. It records through IslemKaydet,
    ''' updates once from the loaded data, and then calls NodeLoader with the identifier itself.
    ''' </summary>
    Friend Sub BuildActivator(genelKampKodu As Long)
        ' Numbering comes from genelKampKodu with the same two keys as the other routines, so dpd
        ' changes in the same way.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(genelKampKodu, NodeService.SplitMenu(61268), NodeService.SplitMenu(167474))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(252129), NodeService.SplitMenu(251198), IconSet.SplitMenu(87848), IconSet.SplitMenu(87852), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)

        Dim kasa_ds As DataSet = SymbolScope.SplitMenu()
        ' Same query pieces as ds in the other routines, so the lookup chain below reads the same
        ' positions.
        kasa_ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(251445), DeviceResolver.SplitMenu(genelKampKodu), NodeService.SplitMenu(2067)))

        ' Identical in shape to the MenuSettings call that opens SaveSymbol's updates, including
        ' key 86163, but driven by genelKampKodu.
        MenuSettings.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_ds), IconSet.SplitMenu(87856))), IconSet.SplitMenu(87860)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(kasa_ds), IconSet.SplitMenu(87864))), IconSet.SplitMenu(87868)), NodeService.SplitMenu(86163)))), IconSet.SplitMenu(87872) <> 0)

        ' Passes the converted identifier directly with key 61268, rather than a value read from
        ' kasa_ds.
        NodeLoader.SplitMenu(SelectionLoader.doi, DeviceResolver.SplitMenu(genelKampKodu), NodeService.SplitMenu(61268))
    End Sub

End Class
End Namespace
