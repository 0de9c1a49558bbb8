' Loads a bank record and a counterpart record by their numeric IDs, then passes their fields,
' together with values read from the BANKA_HAREKET_EKLE form, into a fixed series of helper calls.
' Each method first takes a number from SelectionLoader.SonNumaraGetir and hands it to
' IslemKaydet. It then fills four DataSets: bank, counterpart, and one built from a form value for
' each side. Their values go into calls that receive the SelectionLoader.dok and
' SelectionLoader.doj objects, state reached through SelectionLoader rather than passed in, so the
' steps depend on running in the order written. ShowDialog and ExtractCommand run the same
' sequence and differ only in their text keys and in which helper each step calls.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket
    ''' <summary>
    ''' BankaID selects the bank-side record and CariId the counterpart record; each is turned into
    ''' query text by DeviceResolver and used only in the TK_Banka and TK_Cari lookups. Nothing here
    ''' checks either ID, so an ID with no matching row reaches the field reads further down
    ''' unguarded.
    ''' </summary>
    Friend Sub ShowDialog(BankaID As Long, CariId As Long)
        ' Uses the My.Forms default instance, so every value read from the form comes from the one
        ' shared form object, not from a fresh copy created for this call.
        Dim BANKA_HAREKET As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' SelectionLoader.dpd is written here and read on the next statement by IslemKaydet, so
        ' this assignment has to come first; it is keyed by BankaID alone.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(BankaID, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))

        ' Passes the number just stored in dpd, two enum values obtained by casting IconSet
        ' results, and two values derived from the form. IslemKaydet therefore sees the form's
        ' state as it is before any of the later steps run.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(204331), NodeService.SplitMenu(202886),
         CType(IconSet.SplitMenu(64068), Class_KayitGoster.ISLEM_BILGI_ID),
        CType(IconSet.SplitMenu(64072), SelectionLoader.ViewSerializer), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))))
        Dim TK_Banka As System.Data.DataSet = SymbolScope.SplitMenu
        ' Builds the query by joining a text key, the converted BankaID and a trailing key, then
        ' runs it through BuilderSettings. Every later read from TK_Banka depends on this result.
        TK_Banka = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(203831), DeviceResolver.SplitMenu(BankaID), NodeService.SplitMenu(2067)))

        ' First step on SelectionLoader.dok: it gets one field from TK_Banka, a fixed key, and a
        ' value combining Me.nextVersion with a second TK_Banka field. The final argument is a
        ' Boolean from comparing an IconSet value with zero; if that value is 0 the flag is False.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64076))), IconSet.SplitMenu(64080)), NodeService.SplitMenu(61463))),
                                                     NodeService.SplitMenu(4257),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64084))), IconSet.SplitMenu(64088)), NodeService.SplitMenu(89165)))),
              IconSet.SplitMenu(64092) <> 0)

        ' Same pattern as TK_Banka, but keyed by CariId; its fields feed the SelectionLoader.doj
        ' steps below.
        Dim TK_Cari As System.Data.DataSet = SymbolScope.SplitMenu
        TK_Cari = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204382), DeviceResolver.SplitMenu(CariId), NodeService.SplitMenu(2067)))

        ' Counterpart of the dok step above: it works on SelectionLoader.doj, with fields taken
        ' from TK_Cari instead of TK_Banka.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64096))), IconSet.SplitMenu(64100)), NodeService.SplitMenu(62166))),
                                                     NodeService.SplitMenu(8725),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64104))), IconSet.SplitMenu(64108)), NodeService.SplitMenu(84227)))),
              IconSet.SplitMenu(64112) <> 0)


        Dim TK_Sablon As System.Data.DataSet = SymbolScope.SplitMenu

        ' The query here is not keyed by either ID. It combines text keys with a value read from
        ' the form, so TK_Sablon reflects whatever the form holds at this moment.
        TK_Sablon = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(BANKA_HAREKET))), NodeService.SplitMenu(2067))))

        ' Second call on SelectionLoader.dok, this time fed from the form rather than from
        ' TK_Banka. It has to follow the step above because Sablon is taken from dok right after.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(BANKA_HAREKET))),
                                                     NodeService.SplitMenu(4257),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
              IconSet.SplitMenu(64116) <> 0)
        ' Sablon holds whatever SelectionLoader.dok refers to after both calls that received it,
        ' typed as Class_SQL_Banka.
        Dim Sablon As Class_SQL_Banka = SelectionLoader.dok

        ' The largest bank-side step. It combines Sablon, a TK_Banka field, form values,
        ' SelectionLoader.firstCaption and three TK_Sablon fields. All three DataSets must already
        ' be loaded, which is why this call sits after every query on the bank side.
        OptionsAttribute.SplitMenu(Sablon, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64120))), IconSet.SplitMenu(64124)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(BANKA_HAREKET)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60204),
                                                         AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(BANKA_HAREKET)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
                                                         NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64128))), IconSet.SplitMenu(64132)), NodeService.SplitMenu(4257))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64136))), IconSet.SplitMenu(64140)), NodeService.SplitMenu(4274))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64144))), IconSet.SplitMenu(64148)), NodeService.SplitMenu(4328))))
        Dim TK_BankaCARI As System.Data.DataSet = SymbolScope.SplitMenu

        ' This query uses a different form accessor (ClientAttribute) from the TK_Sablon query, so
        ' the counterpart side is driven by its own form value.
        TK_BankaCARI = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(204542), MenuSite.SplitMenu(ClientAttribute.SplitMenu(BANKA_HAREKET)))))

        ' Second doj step, fed from the form value that also keyed TK_BankaCARI; SablonCari is
        ' read from doj immediately after.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ClientAttribute.SplitMenu(BANKA_HAREKET))),
                                                         NodeService.SplitMenu(8725),
                                                         RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
              IconSet.SplitMenu(64152) <> 0)


        ' Typed as Class_SQL_Cari, the counterpart of Sablon for the doj side.
        Dim SablonCari As Class_SQL_Cari = SelectionLoader.doj

        ' Mirrors the bank-side call: it uses SablonCari, a TK_Cari field, the same form and
        ' firstCaption values, and three TK_BankaCARI fields.
        ServerOptions.SplitMenu(SablonCari, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64156))), IconSet.SplitMenu(64160)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), SelectionLoader.firstCaption, NodeService.SplitMenu(60204),
                                                           AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(BANKA_HAREKET)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
                                                           NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64164))), IconSet.SplitMenu(64168)), NodeService.SplitMenu(8725))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64172))), IconSet.SplitMenu(64176)), NodeService.SplitMenu(8986))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64180))), IconSet.SplitMenu(64184)), NodeService.SplitMenu(8743))))
        ' Rebinds the local form variable once all steps are done. Because BANKA_HAREKET is local,
        ' the assignment affects only this method's reference.
        BANKA_HAREKET = FormFactoryPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Takes the same two IDs as ShowDialog and follows its sequence step for step. Only the text
    ''' keys differ, and StreamTable, AssistantQueue, TextFileLayout and PluginHelper are called
    ''' where ShowDialog calls Registry, ProjectDictionary, OptionsAttribute and ServerOptions.
    ''' </summary>
    Friend Sub ExtractCommand(BankaID As Long, CariId As Long)
        Dim BANKA_HAREKET As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' Uses the same keys and BankaID as ShowDialog, so both methods obtain dpd the same way.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(BankaID, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))

        ' Its first text key differs from the one used in ShowDialog; the rest of the arguments
        ' are built the same way.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(204655), NodeService.SplitMenu(202886),
         CType(IconSet.SplitMenu(64188), Class_KayitGoster.ISLEM_BILGI_ID),
        CType(IconSet.SplitMenu(64192), SelectionLoader.ViewSerializer), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))))
        Dim TK_Banka As System.Data.DataSet = SymbolScope.SplitMenu
        ' Same bank query as in ShowDialog.
        TK_Banka = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(203831), DeviceResolver.SplitMenu(BankaID), NodeService.SplitMenu(2067)))


        ' Fills the bank-side state through StreamTable. The field key for the combined
        ' Me.nextVersion value differs from the one ShowDialog uses.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64196))), IconSet.SplitMenu(64200)), NodeService.SplitMenu(61463))),
                                                     NodeService.SplitMenu(4257),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64204))), IconSet.SplitMenu(64208)), NodeService.SplitMenu(61508)))),
              IconSet.SplitMenu(64212) <> 0)

        Dim TK_Cari As System.Data.DataSet = SymbolScope.SplitMenu
        TK_Cari = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(204382), DeviceResolver.SplitMenu(CariId), NodeService.SplitMenu(2067)))


        ' Counterpart step through AssistantQueue on doj, with TK_Cari fields.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64216))), IconSet.SplitMenu(64220)), NodeService.SplitMenu(62166))),
                                                     NodeService.SplitMenu(8725),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64224))), IconSet.SplitMenu(64228)), NodeService.SplitMenu(62207)))),
              IconSet.SplitMenu(64232) <> 0)


        Dim TK_Sablon As System.Data.DataSet = SymbolScope.SplitMenu

        ' Uses a different leading key from ShowDialog's TK_Sablon query but the same form
        ' accessor, so the result still depends on the form's current value.
        TK_Sablon = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(203328), MenuSite.SplitMenu(MethodList.SplitMenu(BANKA_HAREKET))), NodeService.SplitMenu(2067))))


        ' Second step on dok before Sablon is taken from it, as in ShowDialog.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(BANKA_HAREKET))),
                                                     NodeService.SplitMenu(4257),
                                                     RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))), IconSet.SplitMenu(64236) <> 0)
        ' Read after both StreamTable calls, so it holds whatever dok refers to at that point.
        Dim Sablon As Class_SQL_Banka = SelectionLoader.dok

        ' Same argument layout as the bank-side call in ShowDialog; besides the helper name, only
        ' one text key differs.
        TextFileLayout.SplitMenu(Sablon, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Banka), IconSet.SplitMenu(64240))), IconSet.SplitMenu(64244)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(BANKA_HAREKET)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59762),
                                                         AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(BANKA_HAREKET)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
                                                         NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64248))), IconSet.SplitMenu(64252)), NodeService.SplitMenu(4257))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64256))), IconSet.SplitMenu(64260)), NodeService.SplitMenu(4274))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Sablon), IconSet.SplitMenu(64264))), IconSet.SplitMenu(64268)), NodeService.SplitMenu(4328))))
        Dim TK_BankaCARI As System.Data.DataSet = SymbolScope.SplitMenu

        ' The leading key differs from ShowDialog's; the form value still comes through
        ' ClientAttribute.
        TK_BankaCARI = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(204716), MenuSite.SplitMenu(ClientAttribute.SplitMenu(BANKA_HAREKET)))))


        ' Must run before SablonCari is read from doj on the lines below.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(ClientAttribute.SplitMenu(BANKA_HAREKET))),
                                                         NodeService.SplitMenu(8725),
                                                         RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
              IconSet.SplitMenu(64272) <> 0)


        ' Holds whatever SelectionLoader.doj refers to after both AssistantQueue calls.
        Dim SablonCari As Class_SQL_Cari = SelectionLoader.doj

        ' Final counterpart step. It needs TK_Cari and TK_BankaCARI to be loaded, and SablonCari
        ' to be taken, before it runs.
        PluginHelper.SplitMenu(SablonCari, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_Cari), IconSet.SplitMenu(64276))), IconSet.SplitMenu(64280)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(BANKA_HAREKET)))), SelectionLoader.firstCaption, NodeService.SplitMenu(59762),
                                                           AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(BANKA_HAREKET)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(BANKA_HAREKET))),
                                                           NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64284))), IconSet.SplitMenu(64288)), NodeService.SplitMenu(8725))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64292))), IconSet.SplitMenu(64296)), NodeService.SplitMenu(8986))),
                                                         Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(TK_BankaCARI), IconSet.SplitMenu(64300))), IconSet.SplitMenu(64304)), NodeService.SplitMenu(8743))))
        ' As in ShowDialog, this replaces only the local reference, not the My.Forms default
        ' instance.
        BANKA_HAREKET = FormFactoryPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
