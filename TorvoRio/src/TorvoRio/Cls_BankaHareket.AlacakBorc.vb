' Prepares and opens the BANKA_HAREKET_EKLE form for a pair of ALACAK and BORC ids, and in one
' method records an operation for that pair instead. The three form-opening methods share one
' shape. Each sets ConfigOptions.SeciliNodeDesigner, fills two list members of the form from fixed
' queries, loads one dataset per id, and copies values from those datasets into form members. Each
' then sets ConfigOptions.SeciliBankaHareketTipi and SelectionLoader.firstPropStore and calls
' ActivityTable.SplitMenu on the form to get a DialogResult. IncreaseEmulator opens no form; it
' stores SelectionLoader.dpd, passes it to SelectionLoader.IslemKaydet, then feeds values from the
' two id datasets to calls made with SelectionLoader.dok and SelectionLoader.doj. Every method
' works on the My.Forms default instance and on shared ConfigOptions and SelectionLoader members,
' so successive calls overwrite each other's settings.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket
    ''' <summary>
    ''' BORC reaches the form only through the ClientAttribute member, which also receives the
    ''' second list. Every other copied value comes from dsAlacak. With ALACAK = 12 and BORC = 7,
    ''' dsAlacak is loaded for 12, dsBorc for 7, and ConfigOptions.firstCaption ends as 12.
    ''' </summary>
    Friend Sub OpenToolbar(ByVal ALACAK As Long, ByVal BORC As Long)
        ' Written before any dataset is loaded; the other two form-opening methods write their own
        ' IconSet value to the same shared member, so whichever ran last decides it.
        ConfigOptions.SeciliNodeDesigner = IconSet.SplitMenu(65168)
        Dim dsAlacakListe As DataSet = SymbolScope.SplitMenu()
        ' The first list comes from a fixed query that takes no argument, so its rows do not
        ' depend on ALACAK or BORC.
        dsAlacakListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205258))
        ' Three calls configure the MethodList member from this dataset: ConnectionSet hands it a
        ' value taken from the dataset, then DomainSettings and PackageStack give it two fixed
        ' NodeService values. The same three-call pattern repeats for every list member in this
        ' file.
        ConnectionSet.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacakListe), IconSet.SplitMenu(65172)))
        DomainSettings.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        Dim dsBorcListe As DataSet = SymbolScope.SplitMenu()
        ' A second fixed query, different from the first, fills the ClientAttribute member the
        ' same way; that member later also gets values from dsBorc.
        dsBorcListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205904))
        ConnectionSet.SplitMenu(ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorcListe), IconSet.SplitMenu(65176)))
        DomainSettings.SplitMenu(ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(8743))
        PackageStack.SplitMenu(ClientAttribute.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(8725))
        Dim dsAlacak As DataSet = SymbolScope.SplitMenu()
        ' PageInvoker builds the per-id query from a fixed NodeService value and ALACAK passed
        ' through DeviceResolver, so a different ALACAK yields a different dataset; the BORC load
        ' below does the same with its own base value.
        dsAlacak = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(67515), DeviceResolver.SplitMenu(ALACAK)))
        Dim dsBorc As DataSet = SymbolScope.SplitMenu()
        dsBorc = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(205805), DeviceResolver.SplitMenu(BORC)))
        ' frm holds the My.Forms default instance, so every member set below lands on the same
        ' object that ActivityTable.SplitMenu receives at the end.
        Dim frm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' The ALACAK id is kept in shared state rather than passed to the form, and each
        ' form-opening method overwrites it; with ALACAK = 12 it becomes 12.
        ConfigOptions.firstCaption = ALACAK
        ' Each of the following lines reads one value out of a dataset through the nested
        ' OptionsManager, DirectoryContext, FileStream, PartitionInvoker and PcitureQueue calls.
        ' An outer call such as ServerInfo, Selection or NodeInfo converts it, and the result is
        ' assigned to one form member. ActionEditor and ConnectionService both receive the value
        ' chosen by the same NodeService argument.
        DialogEditor.SplitMenu(ActionEditor.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65180))), IconSet.SplitMenu(65184)), NodeService.SplitMenu(88987))))
        DialogEditor.SplitMenu(ConnectionService.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65188))), IconSet.SplitMenu(65192)), NodeService.SplitMenu(88987))))
        TreeNodeDesigner.SplitMenu(TextFileManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65196))), IconSet.SplitMenu(65200)), NodeService.SplitMenu(89120))))
        TreeNodeDesigner.SplitMenu(MenuItemManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65204))), IconSet.SplitMenu(65208)), NodeService.SplitMenu(89026))))
        ' MethodList was filled as a list earlier; these two calls then pass it values taken from
        ' dsAlacak through ClientEventArgs and PluginDictionary.
        ClientEventArgs.SplitMenu(MethodList.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65212))), IconSet.SplitMenu(65216)), NodeService.SplitMenu(84460))))
        PluginDictionary.SplitMenu(MethodList.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65220))), IconSet.SplitMenu(65224)), NodeService.SplitMenu(61463))))
        ' Only these two calls read dsBorc, so BORC affects the form through the ClientAttribute
        ' member alone.
        ClientEventArgs.SplitMenu(ClientAttribute.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65228))), IconSet.SplitMenu(65232)), NodeService.SplitMenu(79175))))
        PluginDictionary.SplitMenu(ClientAttribute.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65236))), IconSet.SplitMenu(65240)), NodeService.SplitMenu(62166))))
        ' This value goes through DirectoryStack together with nextVersion, then is wrapped by
        ' Selection a second time, unlike the single wrapping on the lines above.
        TreeNodeDesigner.SplitMenu(ContextInvoker.SplitMenu(frm), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65244))), IconSet.SplitMenu(65248)), NodeService.SplitMenu(61508))), IconSet.SplitMenu(65252))))
        ' Set after all members are filled and before the dialog call, together with
        ' firstPropStore, so both shared values are current when ActivityTable.SplitMenu runs.
        ConfigOptions.SeciliBankaHareketTipi = IconSet.SplitMenu(65256)
        ' Read back from the MenuItemManager member after it received its dsAlacak value, so this
        ' shared value depends on that earlier assignment.
        SelectionLoader.firstPropStore = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(frm))
        ' Last step of the setup: this call on the form yields a DialogResult.
        Dim sonuc As DialogResult = ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        ' Reassigning the local frm changes only this reference; the default instance in My.Forms
        ' is not affected.
        frm = FormFactoryPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Records an operation for the ALACAK/BORC pair instead of opening a form; the order matters
    ''' because SelectionLoader.dpd must be set before IslemKaydet reads it.
    ''' </summary>
    Friend Sub IncreaseEmulator(ByVal ALACAK As Long, ByVal BORC As Long)
        ' SonNumaraGetir gets ALACAK plus two fixed values. Its result is kept in the shared
        ' SelectionLoader.dpd rather than a local, so it stays available after this method
        ' returns.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(ALACAK, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))
        ' Runs before either dataset is loaded, so it receives only fixed values, dpd and
        ' ProjectTypePartitionSettings.nextVersion, and nothing from the datasets.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(206044), NodeService.SplitMenu(202886), IconSet.SplitMenu(65260), IconSet.SplitMenu(65264), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim dsAlacak As DataSet = SymbolScope.SplitMenu()
        ' Uses the same base values as OpenToolbar, so for equal ids both methods read from the
        ' same queries.
        dsAlacak = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(67515), DeviceResolver.SplitMenu(ALACAK)))
        Dim dsBorc As DataSet = SymbolScope.SplitMenu()
        dsBorc = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(205805), DeviceResolver.SplitMenu(BORC)))
        ' Two values from dsAlacak go with SelectionLoader.dok; the second passes through
        ' Selection and RegistryQueue with nextVersion first. The final argument is a Boolean made
        ' by comparing an IconSet value with zero.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65268))), IconSet.SplitMenu(65272)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65276))), IconSet.SplitMenu(65280)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(65284) <> 0)
        ' Mirrors the previous call for the BORC side, using dsBorc and SelectionLoader.doj with
        ' its own NodeService constants.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65288))), IconSet.SplitMenu(65292)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65296))), IconSet.SplitMenu(65300)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(65304) <> 0)
        ' Afterwards dok is paired with ALACAK and doj with BORC, each id going through
        ' DeviceResolver again as on the query lines.
        PaneInvoker.SplitMenu(SelectionLoader.dok, DeviceResolver.SplitMenu(ALACAK), NodeService.SplitMenu(61559))
        ActionType.SplitMenu(SelectionLoader.doj, DeviceResolver.SplitMenu(BORC), NodeService.SplitMenu(62254))
    End Sub
    ''' <summary>
    ''' Follows OpenToolbar's sequence with four differences. The second list goes to the GroupSite
    ''' member, and both list members come from one query. Both per-id datasets share one base
    ''' value, and BORC reaches only the GroupSite member.
    ''' </summary>
    Friend Sub OpenStream(ByVal ALACAK As Long, ByVal BORC As Long)
        ConfigOptions.SeciliNodeDesigner = IconSet.SplitMenu(65308)
        Dim dsListe As DataSet = SymbolScope.SplitMenu()
        dsListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205258))
        ConnectionSet.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsListe), IconSet.SplitMenu(65312)))
        DomainSettings.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        ' The same fixed query is run again for the GroupSite member, so both list members show
        ' rows from one query.
        dsListe = SymbolScope.SplitMenu()
        dsListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205258))
        ConnectionSet.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsListe), IconSet.SplitMenu(65316)))
        DomainSettings.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        Dim dsAlacak As DataSet = SymbolScope.SplitMenu()
        ' ALACAK and BORC share the base value here, so the two datasets differ only by the id
        ' passed in. With ALACAK = 12 and BORC = 7, both come from the same query, one for 12 and
        ' one for 7.
        dsAlacak = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(206095), DeviceResolver.SplitMenu(ALACAK)))
        Dim dsBorc As DataSet = SymbolScope.SplitMenu()
        dsBorc = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(206095), DeviceResolver.SplitMenu(BORC)))
        Dim frm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ConfigOptions.firstCaption = ALACAK
        DialogEditor.SplitMenu(ActionEditor.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65320))), IconSet.SplitMenu(65324)), NodeService.SplitMenu(88987))))
        DialogEditor.SplitMenu(ConnectionService.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65328))), IconSet.SplitMenu(65332)), NodeService.SplitMenu(88987))))
        TreeNodeDesigner.SplitMenu(TextFileManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65336))), IconSet.SplitMenu(65340)), NodeService.SplitMenu(89120))))
        TreeNodeDesigner.SplitMenu(MenuItemManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65344))), IconSet.SplitMenu(65348)), NodeService.SplitMenu(89026))))
        PluginDictionary.SplitMenu(MethodList.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65352))), IconSet.SplitMenu(65356)), NodeService.SplitMenu(61463))))
        ClientEventArgs.SplitMenu(MethodList.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65360))), IconSet.SplitMenu(65364)), NodeService.SplitMenu(84460))))
        ' GroupSite first gets a value from dsAlacak and then one from dsBorc, using the same
        ' NodeService constants that MethodList uses on the two lines before.
        PluginDictionary.SplitMenu(GroupSite.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65368))), IconSet.SplitMenu(65372)), NodeService.SplitMenu(61463))))
        ClientEventArgs.SplitMenu(GroupSite.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65376))), IconSet.SplitMenu(65380)), NodeService.SplitMenu(84460))))
        ' The NodeService constant in this double-wrapped value is the only NodeService difference
        ' between this method and DisableCommand.
        TreeNodeDesigner.SplitMenu(ContextInvoker.SplitMenu(frm), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65384))), IconSet.SplitMenu(65388)), NodeService.SplitMenu(89165))), IconSet.SplitMenu(65392))))
        ConfigOptions.SeciliBankaHareketTipi = IconSet.SplitMenu(65396)
        SelectionLoader.firstPropStore = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(frm))
        ' As in OpenToolbar, the DialogResult call comes after every shared ConfigOptions and
        ' SelectionLoader value is written.
        Dim sonuc As DialogResult = ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        frm = FormFactoryPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Repeats OpenStream step for step with different IconSet constants. Its one NodeService
    ''' difference is in the double-wrapped ContextInvoker value, where it uses the same constant as
    ''' OpenToolbar.
    ''' </summary>
    Friend Sub DisableCommand(ByVal ALACAK As Long, ByVal BORC As Long)
        ConfigOptions.SeciliNodeDesigner = IconSet.SplitMenu(65400)
        Dim dsListe As DataSet = SymbolScope.SplitMenu()
        dsListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205258))
        ConnectionSet.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsListe), IconSet.SplitMenu(65404)))
        DomainSettings.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(MethodList.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        ' The same fixed query is loaded again for the GroupSite member, as in OpenStream.
        dsListe = SymbolScope.SplitMenu()
        dsListe = BuilderSettings.SplitMenu(NodeService.SplitMenu(205258))
        ConnectionSet.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsListe), IconSet.SplitMenu(65408)))
        DomainSettings.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4328))
        PackageStack.SplitMenu(GroupSite.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), NodeService.SplitMenu(4257))
        Dim dsAlacak As DataSet = SymbolScope.SplitMenu()
        dsAlacak = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(206095), DeviceResolver.SplitMenu(ALACAK)))
        Dim dsBorc As DataSet = SymbolScope.SplitMenu()
        dsBorc = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(206095), DeviceResolver.SplitMenu(BORC)))
        Dim frm As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ConfigOptions.firstCaption = ALACAK
        DialogEditor.SplitMenu(ActionEditor.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65412))), IconSet.SplitMenu(65416)), NodeService.SplitMenu(88987))))
        DialogEditor.SplitMenu(ConnectionService.SplitMenu(frm), ServerInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65420))), IconSet.SplitMenu(65424)), NodeService.SplitMenu(88987))))
        TreeNodeDesigner.SplitMenu(TextFileManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65428))), IconSet.SplitMenu(65432)), NodeService.SplitMenu(89120))))
        TreeNodeDesigner.SplitMenu(MenuItemManager.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65436))), IconSet.SplitMenu(65440)), NodeService.SplitMenu(89026))))
        PluginDictionary.SplitMenu(MethodList.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65444))), IconSet.SplitMenu(65448)), NodeService.SplitMenu(61463))))
        ClientEventArgs.SplitMenu(MethodList.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65452))), IconSet.SplitMenu(65456)), NodeService.SplitMenu(84460))))
        PluginDictionary.SplitMenu(GroupSite.SplitMenu(frm), NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65460))), IconSet.SplitMenu(65464)), NodeService.SplitMenu(61463))))
        ' BORC reaches the form only here, through the GroupSite member.
        ClientEventArgs.SplitMenu(GroupSite.SplitMenu(frm), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsBorc), IconSet.SplitMenu(65468))), IconSet.SplitMenu(65472)), NodeService.SplitMenu(84460))))
        TreeNodeDesigner.SplitMenu(ContextInvoker.SplitMenu(frm), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsAlacak), IconSet.SplitMenu(65476))), IconSet.SplitMenu(65480)), NodeService.SplitMenu(61508))), IconSet.SplitMenu(65484))))
        ConfigOptions.SeciliBankaHareketTipi = IconSet.SplitMenu(65488)
        SelectionLoader.firstPropStore = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(frm))
        Dim sonuc As DialogResult = ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        ' Only the local reference changes; the form's default instance stays in My.Forms.
        frm = FormFactoryPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
