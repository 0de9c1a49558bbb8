' Two routines drive database and form work through static helper calls on ElleFen. The first
' loads one DataSet by key, fills the default instance of the KASA_KARTI_EKLE form from it and
' opens that form. The second takes two keys and records an operation under a number it fetches
' into SelectionLoader.dpd. It then loads a DataSet for each key and makes a matching pair of
' calls against SelectionLoader.doi. State is shared through ElleFen's static members (dpd, doi
' and the ToolboxProvider fields), so each routine's steps depend on the order in which they are
' written.
Imports FirebirdSql.Data.FirebirdClient
Imports System.IO

Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' Every value placed on the form comes from the single DataSet fetched for key e, so the query
    ''' has to run before any form member is set.
    ''' </summary>
    Friend Sub SplitMemory(ByVal e As Long)
        Dim count As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The query is built from key e placed between two fixed pieces, and its result replaces
        ' the empty DataSet created just above.
        count = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(252769), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        ' My.Forms returns the project's default instance, so whatever is set through splitMenu is
        ' on the same object that is opened at the end.
        Dim splitMenu As KASA_KARTI_EKLE = My.Forms.KASA_KARTI_EKLE
        ' Each read from count goes through the same nested helper chain, and only the numeric
        ' arguments change from one read to the next.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DirectorySerializer.SplitMenu(splitMenu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88824))), ElleFen.IconSet.SplitMenu(88828)), ElleFen.NodeService.SplitMenu(52214))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MemoryDictionary.SplitMenu(splitMenu), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88832))), ElleFen.IconSet.SplitMenu(88836)), ElleFen.NodeService.SplitMenu(52233))))
        ' A value read from count is compared with a constant, and the result decides which of two
        ' form members gets the call with a Boolean argument. Only one of the two branches runs.
        If ElleFen.ToolbarSite.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88840))), ElleFen.IconSet.SplitMenu(88844)), ElleFen.NodeService.SplitMenu(252907)))) = ElleFen.IconSet.SplitMenu(88848) Then
            ElleFen.ActivityDesigner.SplitMenu(ElleFen.StubAttribute.SplitMenu(splitMenu), ElleFen.IconSet.SplitMenu(88852) <> 0)
        Else
            ElleFen.ActivityDesigner.SplitMenu(ElleFen.ComponentLoader.SplitMenu(splitMenu), ElleFen.IconSet.SplitMenu(88856) <> 0)
        End If
        ' ilk_Kodu and ilk_KasaAdi are read with the same last arguments as the two form-member
        ' calls above.
        splitMenu.ilk_Kodu = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88860))), ElleFen.IconSet.SplitMenu(88864)), ElleFen.NodeService.SplitMenu(52214)))
        splitMenu.ilk_KasaAdi = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88868))), ElleFen.IconSet.SplitMenu(88872)), ElleFen.NodeService.SplitMenu(52233)))
        ' These shared ToolboxProvider fields are assigned before the form is opened.
        ElleFen.ToolboxProvider.firstCaption = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88876))), ElleFen.IconSet.SplitMenu(88880)), ElleFen.NodeService.SplitMenu(26465)))
        ElleFen.ToolboxProvider.cat = CShort(ElleFen.IconSet.SplitMenu(88884))
        splitMenu = ElleFen.EmulatorSettingsPartitionSettings.nextVersion
        ' Opens the default instance that was filled above.
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASA_KARTI_EKLE)
    End Sub

    ''' <summary>
    ''' Handles two keys, e and m, the same way, except that each key's DataSet feeds its own call
    ''' against SelectionLoader.doi.
    ''' </summary>
    Friend Sub DisableCommand(ByVal e As Long, ByVal m As Long)
        ' dpd must be set first, because the next call passes it in when the operation is
        ' recorded.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(61268), ElleFen.NodeService.SplitMenu(167474))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(252930), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(88888), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(88892), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim count As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Both DataSets use the same query builder and fixed piece and differ only in which key is
        ' appended.
        count = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(252345), ElleFen.DeviceResolver.SplitMenu(e)))
        Dim dataSet As DataSet = ElleFen.SymbolScope.SplitMenu()
        dataSet = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(252345), ElleFen.DeviceResolver.SplitMenu(m)))
        ' Uses count, the DataSet for key e. The fourth argument combines Me.nextVersion with a
        ' value read from that same DataSet.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88896))), ElleFen.IconSet.SplitMenu(88900)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(count), ElleFen.IconSet.SplitMenu(88904))), ElleFen.IconSet.SplitMenu(88908)), ElleFen.NodeService.SplitMenu(61231)))), ElleFen.IconSet.SplitMenu(88912) <> 0)
        ' This is the counterpart call for key m, reading from dataSet and using a different last
        ' argument for the value combined with Me.nextVersion.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet), ElleFen.IconSet.SplitMenu(88916))), ElleFen.IconSet.SplitMenu(88920)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet), ElleFen.IconSet.SplitMenu(88924))), ElleFen.IconSet.SplitMenu(88928)), ElleFen.NodeService.SplitMenu(86163)))), ElleFen.IconSet.SplitMenu(88932) <> 0)
        ' Runs once for each key after both DataSet-driven calls, passing the same fixed argument
        ' that was used when dpd was fetched.
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(61268))
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(m), ElleFen.NodeService.SplitMenu(61268))
    End Sub
End Class
End Namespace
