' Each of the three routines takes a record ID, stores a number derived from it in
' SelectionLoader.dpd and passes that number to SelectionLoader.IslemKaydet. Each then loads one
' or more DataSets through queries built around an ID. Single values read from those DataSets go
' to ElleFen routines, together with a SelectionLoader field (dol, dom, doj, don, dok or doi) and
' a NodeService key. AddPage and ResolveMenu run one fixed sequence and differ only in the
' operation key and in the ID placed into the query. SplitMenu branches on a movement type and
' uses three IDs. The shared state sits in SelectionLoader, and each routine assigns dpd before it
' runs any query.
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Runs a fixed sequence for pLNG_ID: compute the number, record the operation, load one
    ''' DataSet, read two scalar IDs, copy per-row values in a loop, then send the two IDs out. No
    ''' row count or null test guards the reads, so on an empty result the outcome depends on what
    ''' the ElleFen accessors return.
    ''' </summary>
    Friend Sub AddPage(ByVal pLNG_ID As Long)

        ' dpd must be assigned before the next line, because IslemKaydet takes it as its fifth
        ' argument. The same two NodeService keys go with pLNG_ID here as in ResolveMenu and
        ' SplitMenu.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(pLNG_ID, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ' Records the operation with a fixed key, two IconSet values cast to ISLEM_BILGI_ID and
        ' ViewSerializer, and the dpd just stored. The sixth argument is Nothing and the last is
        ' ProjectTypePartitionSettings.nextVersion. SplitMenu passes computed values in those last
        ' two positions instead.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230207), ElleFen.NodeService.SplitMenu(59291), CType(ElleFen.IconSet.SplitMenu(77804), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(77808), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)

        ' The DataSet created here is replaced on the next line before anything reads it, so only
        ' the query result matters.
        Dim dsKayit As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' StubList builds the query from three pieces: pLNG_ID, converted by DeviceResolver, sits
        ' between two NodeService keys. BuilderSettings turns that query into the DataSet read
        ' below.
        dsKayit = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(pLNG_ID), ElleFen.NodeService.SplitMenu(2067)))

        ' Each scalar read follows one chain. OptionsManager takes the DataSet, DirectoryContext
        ' and FileStream pick an element by an IconSet index, PartitionInvoker picks a position,
        ' PcitureQueue looks up by a NodeService key, and NetworkQueue produces the Long. The key
        ' used here is the same one later passed with lngHesapId to StoreContext, FunctionOptions
        ' and ComponentLayout.
        Dim lngHesapId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77812))), ElleFen.IconSet.SplitMenu(77816)), ElleFen.NodeService.SplitMenu(46091)))
        ' Same chain with different IconSet indexes. Its key is the one later passed with
        ' lngKarsiHesapId to ConnectionStack, MenuItem and PathProvider.
        Dim lngKarsiHesapId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77820))), ElleFen.IconSet.SplitMenu(77824)), ElleFen.NodeService.SplitMenu(229124)))

        ' The end bound is ClientType's result for one element of the DataSet, minus an IconSet
        ' value. VB evaluates it once, when the loop is entered.
        Dim intSonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77828)))) - ElleFen.IconSet.SplitMenu(77832)
        ' Start, end and step are all fixed on entry. With a positive step, an end bound below the
        ' start skips the body entirely: for example, start 0 and end -1 gives no passes.
        For i As Integer = ElleFen.IconSet.SplitMenu(77836) To intSonSatir Step ElleFen.IconSet.SplitMenu(77856)
            ' For position i, a value read by key goes to StubManager, followed by that same key,
            ' alongside SelectionLoader.don and a second value read through Selection. The last
            ' argument is a Boolean made by comparing an IconSet value with zero at run time.
            ElleFen.StubManager.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77840))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77844))), i), ElleFen.NodeService.SplitMenu(78174))), ElleFen.IconSet.SplitMenu(77848) <> 0)
            ' EmulatorTree gets the same don field and a Long from position i, again followed by
            ' the key it was read with. Both calls run in this order on every pass.
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77852))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next

        ' From here the two IDs read before the loop are sent out. In both AddPage and
        ' ResolveMenu, lngHesapId always goes with dol and lngKarsiHesapId with dom, and each call
        ' adds its own NodeService key.
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229981))
        ' ProjectDictionary and the following ActionType call both write into doj. The third
        ' argument combines nextVersion with a value from the DataSet through RegistryQueue, and
        ' the Boolean is again an IconSet value compared with zero. SplitMenu writes doj with the
        ' same leading NodeService keys through AssistantQueue instead.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77860))), ElleFen.IconSet.SplitMenu(77864)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77868))), ElleFen.IconSet.SplitMenu(77872)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77876) <> 0)
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77880))), ElleFen.IconSet.SplitMenu(77884)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ' The last six calls re-send the two IDs, each with the key it was read by, switching
        ' between dol and dom. ResolveMenu keeps the same order.
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))

    End Sub

    ''' <summary>
    ''' Same sequence as AddPage, with two differences. IslemKaydet gets another operation key, and
    ''' the query is built from ToolboxToken.bzx rather than pLNG_ID. As a result, pLNG_ID only
    ''' feeds SonNumaraGetir and so dpd.
    ''' </summary>
    Friend Sub ResolveMenu(ByVal pLNG_ID As Long)

        ' As in AddPage, dpd is set first because the next call uses it.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(pLNG_ID, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230276), ElleFen.NodeService.SplitMenu(59291), CType(ElleFen.IconSet.SplitMenu(77888), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(77892), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)

        Dim dsKayit As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The ID placed into the query comes from ToolboxToken.bzx. Changing pLNG_ID changes the
        ' stored number but not which data is loaded here.
        dsKayit = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(229190), ElleFen.DeviceResolver.SplitMenu(ElleFen.ToolboxToken.bzx), ElleFen.NodeService.SplitMenu(2067)))

        Dim lngHesapId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77896))), ElleFen.IconSet.SplitMenu(77900)), ElleFen.NodeService.SplitMenu(46091)))
        Dim lngKarsiHesapId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77904))), ElleFen.IconSet.SplitMenu(77908)), ElleFen.NodeService.SplitMenu(229124)))

        ' The loop bounds and body mirror AddPage, using their own IconSet indexes for the same
        ' kinds of reads.
        Dim intSonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77912)))) - ElleFen.IconSet.SplitMenu(77916)
        For i As Integer = ElleFen.IconSet.SplitMenu(77920) To intSonSatir Step ElleFen.IconSet.SplitMenu(77940)
            ElleFen.StubManager.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77924))), i), ElleFen.NodeService.SplitMenu(16251))), ElleFen.NodeService.SplitMenu(16251), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77928))), i), ElleFen.NodeService.SplitMenu(78174))), ElleFen.IconSet.SplitMenu(77932) <> 0)
            ElleFen.EmulatorTree.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77936))), i), ElleFen.NodeService.SplitMenu(77973))), ElleFen.NodeService.SplitMenu(77973))
        Next

        ' Same order of calls as AddPage: lngHesapId with dol, lngKarsiHesapId with dom.
        ElleFen.PaneResolver.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(229932))
        ElleFen.ToolboxInvoker.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229981))
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77944))), ElleFen.IconSet.SplitMenu(77948)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77952))), ElleFen.IconSet.SplitMenu(77956)), ElleFen.NodeService.SplitMenu(58310)))), ElleFen.IconSet.SplitMenu(77960) <> 0)
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKayit), ElleFen.IconSet.SplitMenu(77964))), ElleFen.IconSet.SplitMenu(77968)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))
        ElleFen.StoreContext.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ConnectionStack.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.FunctionOptions.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, lngHesapId, ElleFen.NodeService.SplitMenu(46091))
        ElleFen.MenuItem.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))
        ElleFen.PathProvider.SplitMenu(ElleFen.SelectionLoader.dom, lngKarsiHesapId, ElleFen.NodeService.SplitMenu(229124))

    End Sub

    ''' <summary>
    ''' Takes the main ID, two further IDs and a movement type. dpd is set from pLNG_ID in every
    ''' case, but the operation record and all loads happen only inside one of the two Case
    ''' branches, so any other type value changes only dpd. pLNG_ID_1 feeds the first DataSet,
    ''' pLNG_ID_2 the second, and pLNG_ID the third and fourth.
    ''' </summary>
    Friend Sub SplitMenu(ByVal pLNG_ID As Long,
                         ByVal pLNG_ID_1 As Long,
                         ByVal pLNG_ID_2 As Long,
                         ByVal pHareket_Tipi As Fatura_Hareket_Tipi)

        ' The four DataSets start as fresh results of SymbolScope. Each branch replaces all four;
        ' when no Case matches, they stay as created and nothing reads them.
        Dim dsHesap As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dsKarsiHesap As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dsHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dsDetay As DataSet = ElleFen.SymbolScope.SplitMenu()

        ' Computed before the Select Case, so even a type value that matches no Case updates dpd.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(pLNG_ID, ElleFen.NodeService.SplitMenu(46091), ElleFen.NodeService.SplitMenu(59291))

        ' The enum is converted with CInt and compared with IconSet values computed at run time.
        ' VB runs only the first matching Case, so if both values were equal the second branch
        ' could never run.
        Select Case CInt(pHareket_Tipi)

            ' First branch: account data goes to doi, counter-account data to doj, and movement
            ' data plus pLNG_ID to dol.
            Case ElleFen.IconSet.SplitMenu(77972)

                ' Here the last two IslemKaydet arguments are computed. Both start from
                ' BitmapEditor, pass through OptionsLoader or TextFileTable, and are finished by
                ' FunctionInvoker.
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230351), ElleFen.NodeService.SplitMenu(59291), CType(ElleFen.IconSet.SplitMenu(77980), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(77984), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.BitmapEditor.SplitMenu())))

                ' pLNG_ID_1 is placed into this branch's own query, and the result feeds doi
                ' through DockingPaneList and NodeLoader.
                dsHesap = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230448), ElleFen.DeviceResolver.SplitMenu(pLNG_ID_1), ElleFen.NodeService.SplitMenu(2067)))
                ' DockingPaneList gets a Long, a key, a RegistryQueue value combining nextVersion
                ' with a second field, and a Boolean from an IconSet value compared with zero.
                ' NodeLoader then gets one value plus the key used to read it.
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(77988))), ElleFen.IconSet.SplitMenu(77992)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(77996))), ElleFen.IconSet.SplitMenu(78000)), ElleFen.NodeService.SplitMenu(61231)))), ElleFen.IconSet.SplitMenu(78004) <> 0)
                ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(78008))), ElleFen.IconSet.SplitMenu(78012)), ElleFen.NodeService.SplitMenu(61268))), ElleFen.NodeService.SplitMenu(61268))

                ' This query with pLNG_ID_2 uses the same key in both branches, and the doj writes
                ' that follow are identical in both.
                dsKarsiHesap = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230584), ElleFen.DeviceResolver.SplitMenu(pLNG_ID_2), ElleFen.NodeService.SplitMenu(2067)))
                ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78016))), ElleFen.IconSet.SplitMenu(78020)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78024))), ElleFen.IconSet.SplitMenu(78028)), ElleFen.NodeService.SplitMenu(62207)))), ElleFen.IconSet.SplitMenu(78032) <> 0)
                ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78036))), ElleFen.IconSet.SplitMenu(78040)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))

                ' The movement query wraps pLNG_ID between a shared leading key and a trailing key
                ' that differs per branch. ComponentLayout then writes one value from it into dol.
                dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230720), ElleFen.DeviceResolver.SplitMenu(pLNG_ID), ElleFen.NodeService.SplitMenu(230843)))
                ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(78044))), ElleFen.IconSet.SplitMenu(78048)), ElleFen.NodeService.SplitMenu(62285))), ElleFen.NodeService.SplitMenu(62285))

                ' dsDetay is loaded through PageInvoker, which takes only a key and pLNG_ID rather
                ' than StubList's three pieces.
                dsDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(59304), ElleFen.DeviceResolver.SplitMenu(pLNG_ID)))
                ' DomainDesigner receives dol and the raw pLNG_ID after ComponentLayout has
                ' already written into dol, so this call ends the branch.
                ElleFen.DomainDesigner.SplitMenu(ElleFen.SelectionLoader.dol, pLNG_ID)

            ' Second branch: same steps as the first, but the account data goes to dok through
            ' StreamTable and PaneInvoker. The operation, account-query and movement-suffix keys
            ' differ; the counter-account and detail steps are unchanged.
            Case ElleFen.IconSet.SplitMenu(77976)

                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(230890), ElleFen.NodeService.SplitMenu(59291), CType(ElleFen.IconSet.SplitMenu(78052), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(78056), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.BitmapEditor.SplitMenu())))

                ' pLNG_ID_1 goes into a query key different from the first branch's, and dok
                ' rather than doi receives the result.
                dsHesap = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230979), ElleFen.DeviceResolver.SplitMenu(pLNG_ID_1), ElleFen.NodeService.SplitMenu(2067)))
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(78060))), ElleFen.IconSet.SplitMenu(78064)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(78068))), ElleFen.IconSet.SplitMenu(78072)), ElleFen.NodeService.SplitMenu(61508)))), ElleFen.IconSet.SplitMenu(78076) <> 0)
                ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHesap), ElleFen.IconSet.SplitMenu(78080))), ElleFen.IconSet.SplitMenu(78084)), ElleFen.NodeService.SplitMenu(61559))), ElleFen.NodeService.SplitMenu(61559))

                ' Identical to the first branch's counter-account load, so doj gets the same
                ' fields either way.
                dsKarsiHesap = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230584), ElleFen.DeviceResolver.SplitMenu(pLNG_ID_2), ElleFen.NodeService.SplitMenu(2067)))
                ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78088))), ElleFen.IconSet.SplitMenu(78092)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78096))), ElleFen.IconSet.SplitMenu(78100)), ElleFen.NodeService.SplitMenu(62207)))), ElleFen.IconSet.SplitMenu(78104) <> 0)
                ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKarsiHesap), ElleFen.IconSet.SplitMenu(78108))), ElleFen.IconSet.SplitMenu(78112)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254))

                ' Same leading key as the first branch with a different trailing key, so only the
                ' suffix tells the two movement queries apart.
                dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(230720), ElleFen.DeviceResolver.SplitMenu(pLNG_ID), ElleFen.NodeService.SplitMenu(231119)))
                ElleFen.ComponentLayout.SplitMenu(ElleFen.SelectionLoader.dol, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(78116))), ElleFen.IconSet.SplitMenu(78120)), ElleFen.NodeService.SplitMenu(62285))), ElleFen.NodeService.SplitMenu(62285))

                ' Same detail load and final DomainDesigner call as the first branch, again with
                ' pLNG_ID.
                dsDetay = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(59304), ElleFen.DeviceResolver.SplitMenu(pLNG_ID)))
                ElleFen.DomainDesigner.SplitMenu(ElleFen.SelectionLoader.dol, pLNG_ID)

        End Select

    End Sub

End Class
End Namespace
