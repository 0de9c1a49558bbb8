' Two mirror-image routines each take a pair of record ids and derive a number from the first id.
' They pass that number to SelectionLoader.IslemKaydet and load one DataSet per id. Values read
' from those DataSets are then written against SelectionLoader.dok through Registry and
' StreamTable, and each routine ends with one PaneInvoker call per id. ClearActivator and JoinMenu
' differ in which id's DataSet reaches Registry and which reaches StreamTable, and in the first
' key given to IslemKaydet. Both share SelectionLoader state: dpd is overwritten at the start of
' each call, and neither routine assigns dok, so both act on whatever it holds when called.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' mater's DataSet feeds the Registry call and new_bh_ID's DataSet feeds the StreamTable call;
    ''' JoinMenu runs the same steps with these roles swapped, so a change to the shared steps
    ''' belongs in both methods.
    ''' </summary>
    Friend Sub ClearActivator(ByVal mater As Int64, ByVal new_bh_ID As Int64)
        ' dpd is a shared field rather than a local, so it is assigned before IslemKaydet reads it
        ' back as an argument; any later call to either routine replaces it.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(mater, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(206198), ElleFen.NodeService.SplitMenu(202886), CType(ElleFen.IconSet.SplitMenu(65492), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(65496), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' The DataSet from SymbolScope is replaced by the next assignment, so only the query
        ' result keyed by mater is used.
        Dim oData As DataSet = ElleFen.SymbolScope.SplitMenu()
        oData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(206095), ElleFen.DeviceResolver.SplitMenu(mater)))
        Dim yData As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Both DataSets are fetched with the same query key (206095) and differ only in the id
        ' passed through DeviceResolver.
        yData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(206095), ElleFen.DeviceResolver.SplitMenu(new_bh_ID)))
        ' Both the Registry and StreamTable calls build their arguments the same way. The second
        ' argument comes from the DataSet passed through OptionsManager, DirectoryContext,
        ' FileStream, PartitionInvoker, PcitureQueue and NetworkQueue. The third comes from a
        ' parallel chain ending in Selection and RegistryQueue with nextVersion. The last argument
        ' is True exactly when the looked-up number is nonzero. Registry always pairs with inner
        ' key 89165.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(oData), ElleFen.IconSet.SplitMenu(65500))), ElleFen.IconSet.SplitMenu(65504)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(oData), ElleFen.IconSet.SplitMenu(65508))), ElleFen.IconSet.SplitMenu(65512)), ElleFen.NodeService.SplitMenu(89165)))), ElleFen.IconSet.SplitMenu(65516) <> 0)
        ' StreamTable takes yData, the new_bh_ID rows, through the same chain; its inner key is
        ' 61508, unlike the Registry call.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(yData), ElleFen.IconSet.SplitMenu(65520))), ElleFen.IconSet.SplitMenu(65524)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(yData), ElleFen.IconSet.SplitMenu(65528))), ElleFen.IconSet.SplitMenu(65532)), ElleFen.NodeService.SplitMenu(61508)))), ElleFen.IconSet.SplitMenu(65536) <> 0)
        ' Runs only after both writes, once per id, with the same key SonNumaraGetir used, so both
        ' records receive the same final step.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(mater), ElleFen.NodeService.SplitMenu(61559))
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(new_bh_ID), ElleFen.NodeService.SplitMenu(61559))
    End Sub

    Friend Sub JoinMenu(ByVal mater As Int64, ByVal new_bh_id As Int64)
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(mater, ElleFen.NodeService.SplitMenu(61559), ElleFen.NodeService.SplitMenu(165074))
        ' The first key differs from ClearActivator's (206251 versus 206198); the remaining
        ' arguments follow the same pattern.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(206251), ElleFen.NodeService.SplitMenu(202886), CType(ElleFen.IconSet.SplitMenu(65540), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(65544), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim oData As DataSet = ElleFen.SymbolScope.SplitMenu()
        oData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(206095), ElleFen.DeviceResolver.SplitMenu(mater)))
        Dim yData As DataSet = ElleFen.SymbolScope.SplitMenu()
        yData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(206095), ElleFen.DeviceResolver.SplitMenu(new_bh_id)))
        ' Here StreamTable runs before Registry and takes oData, the reverse of ClearActivator,
        ' but each call keeps its own inner key: 61508 for StreamTable and 89165 for Registry.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(oData), ElleFen.IconSet.SplitMenu(65548))), ElleFen.IconSet.SplitMenu(65552)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(oData), ElleFen.IconSet.SplitMenu(65556))), ElleFen.IconSet.SplitMenu(65560)), ElleFen.NodeService.SplitMenu(61508)))), ElleFen.IconSet.SplitMenu(65564) <> 0)
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(yData), ElleFen.IconSet.SplitMenu(65568))), ElleFen.IconSet.SplitMenu(65572)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(yData), ElleFen.IconSet.SplitMenu(65576))), ElleFen.IconSet.SplitMenu(65580)), ElleFen.NodeService.SplitMenu(89165)))), ElleFen.IconSet.SplitMenu(65584) <> 0)
        ' As in ClearActivator, both ids get the same closing call after the writes, in the order
        ' mater first, then new_bh_id.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(mater), ElleFen.NodeService.SplitMenu(61559))
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(new_bh_id), ElleFen.NodeService.SplitMenu(61559))
    End Sub

End Class
End Namespace
