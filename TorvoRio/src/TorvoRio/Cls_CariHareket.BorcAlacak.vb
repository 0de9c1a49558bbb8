' Every method here runs one fixed sequence against the default CARI_HAREKET_EKLE form instance.
' It first calls SelectionLoader.IslemKaydet, then fills one or two DataSets, then makes calls
' that pass SelectionLoader.doj together with values read from the form and from those DataSets.
' DisposeOptions works only from form values. SplitMenu and ClearContext first take a number from
' SelectionLoader.SonNumaraGetir for the given UserID, keep it in the shared SelectionLoader.dpd,
' and also query a DataSet built around that UserID. SelectionLoader.doj,
' SelectionLoader.firstCaption and the nextVersion member are read here but never assigned, so
' their values come from elsewhere.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Runs two parallel blocks that each fill ds from a form-derived query and then make two calls
    ''' with it. The first block reads the form through StubConverter and calls AssistantQueue then
    ''' ConditionResolver. The second reads it through OptionsHelper and calls ProjectDictionary
    ''' then FunctionService.
    ''' </summary>
    Friend Sub DisposeOptions()
        ' My.Forms returns the project's default instance of the form and creates one if none
        ' exists, so every read below in this method sees that same instance.
        Dim viewObserver As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' IslemKaydet is called before any lookup. Here the fifth argument is an IconSet value,
        ' whereas the other two methods pass SelectionLoader.dpd. The last two arguments both
        ' start from PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)) and differ
        ' only in the OptionsLoader or TextFileTable step before FunctionInvoker.
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208679), NodeService.SplitMenu(208281), CType(IconSet.SplitMenu(66512), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(66516), SelectionLoader.ViewSerializer), IconSet.SplitMenu(66520), FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))))

        Dim ds As DataSet = SymbolScope.SplitMenu()
        ' The DataSet kept is the one returned by BuilderSettings. Its query wraps the form value
        ' obtained through StubConverter and MenuSite between two NodeService pieces, the same
        ' form value that the next line sends through NetworkQueue.
        ds = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(8766), MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(2067))))
        ' The last argument turns a numeric IconSet value into a Boolean by comparing it with
        ' zero, so any nonzero value gives True and zero gives False.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), IconSet.SplitMenu(66524) <> 0)
        ' The last three arguments each pull one value out of ds through the same OptionsManager,
        ' DirectoryContext, FileStream, PartitionInvoker and PcitureQueue chain, using a different
        ' pair of IconSet keys each time. NetworkQueue or Selection then converts that value, each
        ' paired with its own NodeService value. This depends on ds still holding the result
        ' assigned two lines above.
        ConditionResolver.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(DeploymentInvoker.SplitMenu(viewObserver)))), SelectionLoader.firstCaption, NodeService.SplitMenu(208656), AssemblyInfo.SplitMenu(GroupDesigner.SplitMenu(viewObserver)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66528))), IconSet.SplitMenu(66532)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66536))), IconSet.SplitMenu(66540)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66544))), IconSet.SplitMenu(66548)), NodeService.SplitMenu(8743))))

        ' Reusing ds is possible because the first block's call has already consumed its contents,
        ' and nothing later reads them.
        ds = SymbolScope.SplitMenu()
        ds = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(8766), MenuSite.SplitMenu(OptionsHelper.SplitMenu(viewObserver))), NodeService.SplitMenu(2067))))
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(OptionsHelper.SplitMenu(viewObserver))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), IconSet.SplitMenu(66552) <> 0)
        ' Same argument layout as the ConditionResolver call in the first block, differing only in
        ' the routine called, the NodeService key and the IconSet keys.
        FunctionService.SplitMenu(SelectionLoader.doj, StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(DeploymentInvoker.SplitMenu(viewObserver)))), SelectionLoader.firstCaption, NodeService.SplitMenu(208629), AssemblyInfo.SplitMenu(GroupDesigner.SplitMenu(viewObserver)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66556))), IconSet.SplitMenu(66560)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66564))), IconSet.SplitMenu(66568)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66572))), IconSet.SplitMenu(66576)), NodeService.SplitMenu(8743))))
        viewObserver = OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Records a step for the given UserID and then makes three calls. The first two each use one
    ''' DataSet, one keyed by UserID and one built from the form. The last call combines values from
    ''' both DataSets.
    ''' </summary>
    Friend Sub SplitMenu(UserID As Long)
        Dim viewObserver As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' dpd is assigned before IslemKaydet so that call receives the new number as its fifth
        ' argument. The value stays in the shared field after this method returns.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(UserID, NodeService.SplitMenu(62254), NodeService.SplitMenu(165602))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208734), NodeService.SplitMenu(208281), CType(IconSet.SplitMenu(66580), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(66584), SelectionLoader.ViewSerializer), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))))

        Dim ds As DataSet = SymbolScope.SplitMenu()
        ' Unlike the form-based queries, this query places UserID, converted by DeviceResolver,
        ' between two NodeService pieces, so its rows depend on the caller's argument rather than
        ' on the form.
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(208779), DeviceResolver.SplitMenu(UserID), NodeService.SplitMenu(2067)))
        ' Both the second and fourth arguments are read from the UserID-keyed ds, each with its
        ' own IconSet key pair. The fourth is also paired with nextVersion through RegistryQueue.
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66588))), IconSet.SplitMenu(66592)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66596))), IconSet.SplitMenu(66600)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(66604) <> 0)

        ' A separate dsForm is used so that ds keeps the UserID-keyed rows, because the
        ' PluginHelper call below reads from both DataSets.
        Dim dsForm As DataSet = SymbolScope.SplitMenu()
        dsForm = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(8766), MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(2067))))
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), IconSet.SplitMenu(66608) <> 0)

        ' The second argument comes from ds and the last three come from dsForm. Swapping either
        ' DataSet, or reusing one variable for both queries, would feed this call values from the
        ' wrong query.
        PluginHelper.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66612))), IconSet.SplitMenu(66616)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(DeploymentInvoker.SplitMenu(viewObserver)))), SelectionLoader.firstCaption, NodeService.SplitMenu(208290), AssemblyInfo.SplitMenu(GroupDesigner.SplitMenu(viewObserver)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66620))), IconSet.SplitMenu(66624)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66628))), IconSet.SplitMenu(66632)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66636))), IconSet.SplitMenu(66640)), NodeService.SplitMenu(8743))))
        viewObserver = OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Follows the same steps as SplitMenu(UserID). It calls ProjectDictionary where SplitMenu
    ''' calls AssistantQueue and ServerOptions where SplitMenu calls PluginHelper, and it passes
    ''' different NodeService and IconSet keys.
    ''' </summary>
    Friend Sub ClearContext(UserID As Long)
        Dim viewObserver As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' As in SplitMenu, the number must be stored in dpd before the IslemKaydet call that
        ' follows, which passes it as its fifth argument.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(UserID, NodeService.SplitMenu(62254), NodeService.SplitMenu(165602))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(208913), NodeService.SplitMenu(208281), CType(IconSet.SplitMenu(66644), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(66648), SelectionLoader.ViewSerializer), SelectionLoader.dpd, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))))

        Dim ds As DataSet = SymbolScope.SplitMenu()
        ds = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(208779), DeviceResolver.SplitMenu(UserID), NodeService.SplitMenu(2067)))
        ' Matches the corresponding call in SplitMenu except for the routine called, the IconSet
        ' keys, and the NodeService key paired with the fourth argument's value.
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66652))), IconSet.SplitMenu(66656)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66660))), IconSet.SplitMenu(66664)), NodeService.SplitMenu(84227)))), IconSet.SplitMenu(66668) <> 0)

        Dim dsForm As DataSet = SymbolScope.SplitMenu()
        ' dsForm is built the same way as in SplitMenu and kept apart from ds, so the
        ' ServerOptions call can read both DataSets.
        dsForm = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(8766), MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(2067))))
        ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(StubConverter.SplitMenu(viewObserver))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), IconSet.SplitMenu(66672) <> 0)

        ' The argument layout matches the PluginHelper call in SplitMenu. The second argument is
        ' taken from the UserID-keyed ds, and the last three are taken from dsForm.
        ServerOptions.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds), IconSet.SplitMenu(66676))), IconSet.SplitMenu(66680)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254), StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(SelectionSerializer.SplitMenu(viewObserver)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(DeploymentInvoker.SplitMenu(viewObserver)))), SelectionLoader.firstCaption, NodeService.SplitMenu(208344), AssemblyInfo.SplitMenu(GroupDesigner.SplitMenu(viewObserver)), RegistryQueue.SplitMenu(nextVersion, AssemblyInfo.SplitMenu(BitmapLoader.SplitMenu(viewObserver))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66684))), IconSet.SplitMenu(66688)), NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66692))), IconSet.SplitMenu(66696)), NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dsForm), IconSet.SplitMenu(66700))), IconSet.SplitMenu(66704)), NodeService.SplitMenu(8743))))
        viewObserver = OutlineSettingsPartitionSettings.nextVersion
    End Sub

End Class
End Namespace
