' Runs one shared sequence in three variants. Each routine first sets SelectionLoader.dpd from
' SonNumaraGetir on the given key and passes it to SelectionLoader.IslemKaydet. It then loads
' DataSets by key and hands values read from them, plus values from the BANKA_HAREKET_EKLE form,
' to a series of calls that all take SelectionLoader.dok first. SaveSymbol and AddToolbar take two
' keys and run the same steps, but with the two records' roles swapped. BuildActivator takes one
' key, reads no form and ends with PaneInvoker on that key. Order matters: dpd must be set before
' IslemKaydet receives it, and each DataSet must be filled before anything is read from it.
Imports FirebirdSql.Data.FirebirdClient
Imports System.ServiceModel
Imports ElleFen
Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Handles a pair of records. DS is loaded for KOD_BANKA_HAR_GON and goes to Registry and
    ''' OptionsAttribute. DS1 is loaded for kEY_Table_BANKA_HAR_GON and goes to StreamTable and
    ''' TextFileLayout. AddToolbar runs the same steps with these roles exchanged, so a change to
    ''' one routine usually needs the mirrored change in the other.
    ''' </summary>
    Friend Sub SaveSymbol(KOD_BANKA_HAR_GON As Long, kEY_Table_BANKA_HAR_GON As Long)
        ' Uses the My.Forms default instance, so every form value read below comes from whatever
        ' that default form currently holds, not from a form passed in.
        Dim FRM_BAN As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' dpd is shared state on SelectionLoader, and the next line passes it to IslemKaydet. It
        ' must therefore be computed from this key first.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(KOD_BANKA_HAR_GON, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))
        ' The last two arguments are read from the form through the same chain. They differ only
        ' in OptionsLoader versus TextFileTable.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(204829), NodeService.SplitMenu(202886), IconSet.SplitMenu(64308), IconSet.SplitMenu(64312), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))))
        Dim DS As DataSet = SymbolScope.SplitMenu()
        ' Both DataSets are built from the same query head and tail, changing only the key.
        ' Because DS and DS1 share a shape, the same read chains below apply to either.
        DS = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204892), DeviceResolver.SplitMenu(KOD_BANKA_HAR_GON), NodeService.SplitMenu(2067)))
        Dim DS1 As DataSet = SymbolScope.SplitMenu()
        DS1 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204892), DeviceResolver.SplitMenu(kEY_Table_BANKA_HAR_GON), NodeService.SplitMenu(2067)))
        ' The second and fourth arguments are read out of DS through one nested chain each. The
        ' final NodeService argument (61463, then 89165) selects what is read. The last argument
        ' becomes a Boolean through the comparison with zero.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64316))), IconSet.SplitMenu(64320)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64324))), IconSet.SplitMenu(64328)), NodeService.SplitMenu(89165)))), IconSet.SplitMenu(64332) <> 0)
        ' Mirrors the Registry call for DS1, but the fourth argument is read with 61508 instead of
        ' 89165.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64336))), IconSet.SplitMenu(64340)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64344))), IconSet.SplitMenu(64348)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(64352) <> 0)
        Dim DSCOMBO As DataSet = SymbolScope.SplitMenu()
        ' The query is assembled from a form value (MethodList then MenuSite) joined between two
        ' pieces by LineManager. DSCOMBO therefore depends on the form's current state.
        DSCOMBO = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(203328), MenuSite.SplitMenu(MethodList.SplitMenu(FRM_BAN))), NodeService.SplitMenu(2067))))
        ' Uses the same form value that built DSCOMBO. The fourth argument comes from the form,
        ' not from a DataSet.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(FRM_BAN))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), IconSet.SplitMenu(64356) <> 0)
        ' Combines values from DS, the form, SelectionLoader.firstCaption and three DSCOMBO fields
        ' (4257, 4274, 4328). All of these must already be loaded, which is why this call follows
        ' the DSCOMBO query.
        OptionsAttribute.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64360))), IconSet.SplitMenu(64364)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(FRM_BAN)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(FRM_BAN)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64368))), IconSet.SplitMenu(64372)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64376))), IconSet.SplitMenu(64380)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64384))), IconSet.SplitMenu(64388)), NodeService.SplitMenu(4328))))
        Dim DSKABUL As DataSet = SymbolScope.SplitMenu()
        ' Built like DSCOMBO but from the GroupSite value, with a different query head (4093).
        DSKABUL = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(GroupSite.SplitMenu(FRM_BAN))), NodeService.SplitMenu(2067))))
        ' Takes the GroupSite form value directly, matching what DSKABUL was queried with.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(GroupSite.SplitMenu(FRM_BAN))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), IconSet.SplitMenu(64392) <> 0)
        ' Counterpart of the OptionsAttribute call. It reads from DS1 and DSKABUL and uses 203472
        ' where that call uses 203447.
        TextFileLayout.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64396))), IconSet.SplitMenu(64400)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(FRM_BAN)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(FRM_BAN)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64404))), IconSet.SplitMenu(64408)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64412))), IconSet.SplitMenu(64416)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64420))), IconSet.SplitMenu(64424)), NodeService.SplitMenu(4328))))
        FRM_BAN = FormFactoryPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Same shape as SaveSymbol, with the record roles exchanged. DS (for KOD_BANKA_HAR_GON) now
    ''' goes to StreamTable and TextFileLayout. DS1 (for kEY_Table_BANKA_HAR_GON) goes to Registry
    ''' and OptionsAttribute.
    ''' </summary>
    Friend Sub AddToolbar(KOD_BANKA_HAR_GON As Long, kEY_Table_BANKA_HAR_GON As Long)
        Dim FRM_BAN As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(KOD_BANKA_HAR_GON, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))
        ' Differs from SaveSymbol's IslemKaydet call only in its first argument (205030 against
        ' 204829) and its two IconSet arguments.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(205030), NodeService.SplitMenu(202886), IconSet.SplitMenu(64428), IconSet.SplitMenu(64432), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))))
        Dim DS As DataSet = SymbolScope.SplitMenu()
        DS = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204892), DeviceResolver.SplitMenu(KOD_BANKA_HAR_GON), NodeService.SplitMenu(2067)))
        Dim DS1 As DataSet = SymbolScope.SplitMenu()
        DS1 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204892), DeviceResolver.SplitMenu(kEY_Table_BANKA_HAR_GON), NodeService.SplitMenu(2067)))
        ' StreamTable now receives DS. It reads the fourth argument with 61508, as StreamTable did
        ' for DS1 in SaveSymbol.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64436))), IconSet.SplitMenu(64440)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64444))), IconSet.SplitMenu(64448)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(64452) <> 0)
        ' Registry now receives DS1, with the 89165 read that Registry used for DS in SaveSymbol.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64456))), IconSet.SplitMenu(64460)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64464))), IconSet.SplitMenu(64468)), NodeService.SplitMenu(89165)))), IconSet.SplitMenu(64472) <> 0)
        Dim DSCOMBO As DataSet = SymbolScope.SplitMenu()
        DSCOMBO = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(203328), MenuSite.SplitMenu(MethodList.SplitMenu(FRM_BAN))), NodeService.SplitMenu(2067))))
        ' The MethodList-derived form value goes to StreamTable here, where SaveSymbol sends it to
        ' Registry.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(FRM_BAN))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), IconSet.SplitMenu(64476) <> 0)
        ' TextFileLayout pairs DS with DSCOMBO here. In SaveSymbol it pairs DS1 with DSKABUL.
        TextFileLayout.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64480))), IconSet.SplitMenu(64484)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(FRM_BAN)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(FRM_BAN)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64488))), IconSet.SplitMenu(64492)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64496))), IconSet.SplitMenu(64500)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSCOMBO), IconSet.SplitMenu(64504))), IconSet.SplitMenu(64508)), NodeService.SplitMenu(4328))))
        Dim DSKABUL As DataSet = SymbolScope.SplitMenu()
        ' Unlike SaveSymbol, DSKABUL uses the same query head as DSCOMBO (203328). Only the
        ' GroupSite value sets it apart.
        DSKABUL = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(203328), MenuSite.SplitMenu(GroupSite.SplitMenu(FRM_BAN))), NodeService.SplitMenu(2067))))
        ' The GroupSite value goes to Registry here, where SaveSymbol sends it to StreamTable.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(GroupSite.SplitMenu(FRM_BAN))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), IconSet.SplitMenu(64512) <> 0)
        ' OptionsAttribute pairs DS1 with DSKABUL, with the same 203447 argument and DSKABUL
        ' fields (4257, 4274, 4328) as in SaveSymbol.
        OptionsAttribute.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS1), IconSet.SplitMenu(64516))), IconSet.SplitMenu(64520)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(FRM_BAN)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(FRM_BAN)))), SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(FRM_BAN)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(FRM_BAN))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64524))), IconSet.SplitMenu(64528)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64532))), IconSet.SplitMenu(64536)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DSKABUL), IconSet.SplitMenu(64540))), IconSet.SplitMenu(64544)), NodeService.SplitMenu(4328))))
        FRM_BAN = FormFactoryPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Single-key variant. It touches no form, loads one DataSet from its own query and finishes
    ''' with PaneInvoker on the same key.
    ''' </summary>
    Friend Sub BuildActivator(KOD_BANKA_HAR_GON As Long)

        ' Computed the same way as in the two-key routines, so dpd again holds the value
        ' IslemKaydet receives next.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(KOD_BANKA_HAR_GON, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))

        ' Passes Nothing and ProjectTypePartitionSettings.nextVersion in the two positions where
        ' the other routines pass form-derived values.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(205093), NodeService.SplitMenu(202886), IconSet.SplitMenu(64548), IconSet.SplitMenu(64552), SelectionLoader.dpd, Nothing, ProjectTypePartitionSettings.nextVersion)
        Dim DS As DataSet = SymbolScope.SplitMenu()
        ' Uses a different query head (205120) from the two-key routines, so DS here comes from
        ' another source than their DS and DS1.
        DS = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(205120), DeviceResolver.SplitMenu(KOD_BANKA_HAR_GON), NodeService.SplitMenu(2067)))
        ' Same Registry pattern as for DS in SaveSymbol, reading 61463 and 89165 and converting
        ' the IconSet value to a Boolean.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64556))), IconSet.SplitMenu(64560)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DS), IconSet.SplitMenu(64564))), IconSet.SplitMenu(64568)), NodeService.SplitMenu(89165)))), IconSet.SplitMenu(64572) <> 0)
        ' Receives the raw key through DeviceResolver rather than a value read from DS, so it runs
        ' on the key even if DS came back without rows.
        PaneInvoker.SplitMenu(SelectionLoader.dok, DeviceResolver.SplitMenu(KOD_BANKA_HAR_GON), NodeService.SplitMenu(61559))

    End Sub

End Class
End Namespace
