' Partial members of Cls_CariHareket that each take two Long ids, load one DataSet per id through
' ElleFen helpers, and move values read from those DataSets either into SelectionLoader objects or
' onto the CARI_HAREKET_EKLE form. DeployDialog, OpenToolbar and IncreaseEmulator share one shape:
' they get a number from SelectionLoader.SonNumaraGetir, keep it in SelectionLoader.dpd and pass
' it to IslemKaydet. They then write first-id values to SelectionLoader.doj and second-id values
' to doi or dok, and finish with one call per target that takes the raw id. CloneView and
' RemoveXmlFile instead fill two lists and several fields on the form's default instance, set
' StoreFactory and SelectionLoader fields, and then show the form. State passes between steps
' through these shared fields rather than through return values, so moving a step can change what
' a later call sees.
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Writes the first record into SelectionLoader.doj and the second into SelectionLoader.doi.
    ''' The number from SonNumaraGetir is handed on through the shared dpd field, not through a
    ''' local.
    ''' </summary>
    Friend Sub DeployDialog(firstId As Long, secondId As Long)
        ' dpd must be set here because IslemKaydet on the next line reads it as an argument. It
        ' depends only on firstId and two fixed lookup values, so calling with the same firstId
        ' asks SonNumaraGetir the same question again.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ' The leading key differs in each of the three methods that make this call, and the other
        ' arguments follow the same pattern. Keep that key unique to this method when adding a new
        ' variant.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(210038), ElleFen.NodeService.SplitMenu(208281), ElleFen.IconSet.SplitMenu(67828), ElleFen.IconSet.SplitMenu(67832), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim firstData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The query is built by PageInvoker from a fixed text piece plus DeviceResolver's form of
        ' firstId. The value created on the line above is replaced here before it is ever read.
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(firstId)))
        Dim secondData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Same as the first load, but this uses a different fixed query piece with secondId.
        ' secondData feeds only the doi writes below.
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209894), ElleFen.DeviceResolver.SplitMenu(secondId)))
        ' Each value is read with the same chain: OptionsManager and DirectoryContext pick a part
        ' of the DataSet, FileStream and PartitionInvoker narrow it by a second index, and
        ' PcitureQueue selects by key. NetworkQueue converts the first value, and RegistryQueue
        ' combines nextVersion with a second value. The last argument is a Boolean made with
        ' CBool, so a value that cannot convert throws here.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(67836))), ElleFen.IconSet.SplitMenu(67840)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(67844))), ElleFen.IconSet.SplitMenu(67848)), ElleFen.NodeService.SplitMenu(62207)))), CBool(ElleFen.IconSet.SplitMenu(67852)))
        ' Mirror of the previous step for the second record, written to doi with its own keys. If
        ' secondData comes back with nothing to read, this line is where the read chain meets it.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(67856))), ElleFen.IconSet.SplitMenu(67860)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(67864))), ElleFen.IconSet.SplitMenu(67868)), ElleFen.NodeService.SplitMenu(61231)))), CBool(ElleFen.IconSet.SplitMenu(67872)))
        ' Runs after doj has been filled, with firstId passed again in DeviceResolver form.
        ' Placing it before the write would hand it an unfilled doj.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(firstId), ElleFen.NodeService.SplitMenu(62254))
        ' Final step for doi, the same as the doj step above but with NodeLoader and a different
        ' key.
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(secondId), ElleFen.NodeService.SplitMenu(61268))
    End Sub

    ''' <summary>
    ''' Prepares the CARI_HAREKET_EKLE default instance from two records and then shows it; firstId
    ''' selects the main record and secondId the detail record.
    ''' </summary>
    Friend Sub CloneView(firstId As Long, secondId As Long)
        ' StoreFactory.nextVersion is set before any list is filled, so whatever the form reads
        ' from it during setup already has this method's value.
        ElleFen.StoreFactory.nextVersion = ElleFen.IconSet.SplitMenu(67876)
        Dim listData1 As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' This lookup takes no id, so it returns the same list source whichever pair of ids is
        ' passed.
        listData1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209439))
        ' Three calls set up the list reached through StubConverter: a table picked out of
        ' listData1, and then two fixed settings. They all target My.Forms.CARI_HAREKET_EKLE, the
        ' same default instance that is shown at the end.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(listData1), ElleFen.IconSet.SplitMenu(67880)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))
        Dim listData2 As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        listData2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(210077))
        ' The second list, reached through ConfigResolver, gets the same three-step setup from
        ' listData2.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(listData2), ElleFen.IconSet.SplitMenu(67884)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4328))
        ElleFen.PackageStack.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4257))
        ' After the list setup, one more value from ProjectTypePartitionSettings.nextVersion goes
        ' to the same ConfigResolver list. Later, detailData writes to that list again.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim recordData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' recordData holds the firstId record with the same query piece DeployDialog uses for
        ' firstData. It supplies most of the form fields below.
        recordData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(firstId)))
        Dim detailData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' detailData uses a different query piece with secondId, the same one OpenToolbar and
        ' IncreaseEmulator use for secondData.
        detailData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205400), ElleFen.DeviceResolver.SplitMenu(secondId)))
        ' entryForm refers to the same default instance the earlier steps used, so the list setup
        ' and the field writes land on one form.
        Dim entryForm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' The raw firstId is stored in StoreFactory.firstCaption before the form is shown, so the
        ' form can read it while it is open.
        ElleFen.StoreFactory.firstCaption = firstId
        ' Each field write below uses the same read chain as DeployDialog, with its own pair of
        ' indexes and key. The converter differs by target, such as ServerInfo, Selection or
        ' NodeInfo.
        ElleFen.DialogEditor.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(entryForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67888))), ElleFen.IconSet.SplitMenu(67892)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupDesigner.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67896))), ElleFen.IconSet.SplitMenu(67900)), ElleFen.NodeService.SplitMenu(84184))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67904))), ElleFen.IconSet.SplitMenu(67908)), ElleFen.NodeService.SplitMenu(84094))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubConverter.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67912))), ElleFen.IconSet.SplitMenu(67916)), ElleFen.NodeService.SplitMenu(79175))))
        ' This write and the next one come from detailData. The ConfigResolver list gets a value
        ' here, and PluginDictionary sets a second property on the same list.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigResolver.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(detailData), ElleFen.IconSet.SplitMenu(67920))), ElleFen.IconSet.SplitMenu(67924)), ElleFen.NodeService.SplitMenu(84460))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.ConfigResolver.SplitMenu(entryForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(detailData), ElleFen.IconSet.SplitMenu(67928))), ElleFen.IconSet.SplitMenu(67932)), ElleFen.NodeService.SplitMenu(61463))))
        ' This read is wrapped twice: first Selection turns it into text, and then DirectoryStack
        ' combines nextVersion with it and a fixed value before Selection converts it again.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapLoader.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67936))), ElleFen.IconSet.SplitMenu(67940)), ElleFen.NodeService.SplitMenu(84227))), ElleFen.IconSet.SplitMenu(67944))))
        ' SeciliCariHareketTipi is set to a fixed value, and that value differs between CloneView
        ' and RemoveXmlFile.
        ElleFen.StoreFactory.SeciliCariHareketTipi = ElleFen.IconSet.SplitMenu(67948)
        ' The value is read back from the AddinStream part of the form, which was filled from
        ' recordData a few steps earlier. It therefore reflects that write.
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.AddinStream.SplitMenu(entryForm))
        ' StoreFactory.firstCaption, StoreFactory.SeciliCariHareketTipi and SelectionLoader.firstPropStore are all
        ' assigned before this call, which shows the screen and returns a DialogResult.
        Dim dialogResultValue As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
        ' Only the local reference is replaced, so the default instance in My.Forms is not changed
        ' by this assignment. dialogResultValue is not read after the call.
        entryForm = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Same sequence as CloneView step for step, apart from its own fixed values and the key used
    ''' in the combined read near the end.
    ''' </summary>
    Friend Sub RemoveXmlFile(firstId As Long, secondId As Long)
        ' Sets StoreFactory.nextVersion to this method's own value before the form setup, as
        ' CloneView does with its value.
        ElleFen.StoreFactory.nextVersion = ElleFen.IconSet.SplitMenu(67952)
        Dim listData1 As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        listData1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209439))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(listData1), ElleFen.IconSet.SplitMenu(67956)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))
        Dim listData2 As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        listData2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(210077))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(listData2), ElleFen.IconSet.SplitMenu(67960)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4328))
        ElleFen.PackageStack.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(4257))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigResolver.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim recordData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        recordData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(firstId)))
        Dim detailData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' detailData again comes from secondId with the same query piece as CloneView.
        detailData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205400), ElleFen.DeviceResolver.SplitMenu(secondId)))
        Dim entryForm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ElleFen.StoreFactory.firstCaption = firstId
        ElleFen.DialogEditor.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(entryForm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67964))), ElleFen.IconSet.SplitMenu(67968)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupDesigner.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67972))), ElleFen.IconSet.SplitMenu(67976)), ElleFen.NodeService.SplitMenu(84184))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67980))), ElleFen.IconSet.SplitMenu(67984)), ElleFen.NodeService.SplitMenu(84094))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubConverter.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(67988))), ElleFen.IconSet.SplitMenu(67992)), ElleFen.NodeService.SplitMenu(79175))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigResolver.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(detailData), ElleFen.IconSet.SplitMenu(67996))), ElleFen.IconSet.SplitMenu(68000)), ElleFen.NodeService.SplitMenu(84460))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.ConfigResolver.SplitMenu(entryForm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(detailData), ElleFen.IconSet.SplitMenu(68004))), ElleFen.IconSet.SplitMenu(68008)), ElleFen.NodeService.SplitMenu(61463))))
        ' The inner key here differs from CloneView's at the same step, so the two methods put a
        ' different part of recordData into the BitmapLoader field.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapLoader.SplitMenu(entryForm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(recordData), ElleFen.IconSet.SplitMenu(68012))), ElleFen.IconSet.SplitMenu(68016)), ElleFen.NodeService.SplitMenu(62207))), ElleFen.IconSet.SplitMenu(68020))))
        ' A fixed value distinct from the one CloneView stores, so code reading
        ' SeciliCariHareketTipi can tell which method opened the form.
        ElleFen.StoreFactory.SeciliCariHareketTipi = ElleFen.IconSet.SplitMenu(68024)
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.AddinStream.SplitMenu(entryForm))
        ' This shows the form only after StoreFactory.firstCaption,
        ' StoreFactory.SeciliCariHareketTipi and SelectionLoader.firstPropStore have been
        ' assigned.
        Dim dialogResultValue As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
        ' Replaces only the local entryForm reference. The shown DialogResult is kept in a local
        ' and is not used.
        entryForm = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Like DeployDialog, but the second record is written into SelectionLoader.dok instead of doi,
    ''' and different writers are used.
    ''' </summary>
    Friend Sub OpenToolbar(firstId As Long, secondId As Long)
        ' This is the same SonNumaraGetir call as in DeployDialog, so for the same firstId all
        ' three numbering methods ask for the same number.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ' Its own leading key is the only fixed-key difference from DeployDialog's IslemKaydet
        ' call. dpd must already be set from the line above.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(205764), ElleFen.NodeService.SplitMenu(208281), ElleFen.IconSet.SplitMenu(68028), ElleFen.IconSet.SplitMenu(68032), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim firstData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(firstId)))
        Dim secondData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        ' secondData uses the detail query piece, like CloneView, rather than the one DeployDialog
        ' uses.
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205400), ElleFen.DeviceResolver.SplitMenu(secondId)))
        ' ProjectDictionary receives doj with first-record values, and the RegistryQueue value
        ' uses a different inner key than DeployDialog uses at the same step.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(68036))), ElleFen.IconSet.SplitMenu(68040)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(68044))), ElleFen.IconSet.SplitMenu(68048)), ElleFen.NodeService.SplitMenu(84227)))), CBool(ElleFen.IconSet.SplitMenu(68052)))
        ' Registry writes the second record into dok. The CBool on the last argument throws if the
        ' read value cannot convert.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(68056))), ElleFen.IconSet.SplitMenu(68060)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(68064))), ElleFen.IconSet.SplitMenu(68068)), ElleFen.NodeService.SplitMenu(89165)))), CBool(ElleFen.IconSet.SplitMenu(68072)))
        ' This is the same closing call on doj as in DeployDialog and IncreaseEmulator, and it
        ' comes after doj is filled.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(firstId), ElleFen.NodeService.SplitMenu(62254))
        ' PaneInvoker finishes dok with secondId. It is the same call that IncreaseEmulator ends
        ' with.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(secondId), ElleFen.NodeService.SplitMenu(61559))
    End Sub

    ''' <summary>
    ''' Same as OpenToolbar in shape, using AssistantQueue for doj as DeployDialog does and
    ''' StreamTable for dok.
    ''' </summary>
    Friend Sub IncreaseEmulator(firstId As Long, secondId As Long)
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(firstId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ' Like the other IslemKaydet calls, this one has its own leading key and reads the dpd
        ' just set.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(206044), ElleFen.NodeService.SplitMenu(208281), ElleFen.IconSet.SplitMenu(68076), ElleFen.IconSet.SplitMenu(68080), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim firstData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        firstData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(firstId)))
        Dim secondData As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
        secondData = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(205400), ElleFen.DeviceResolver.SplitMenu(secondId)))
        ' This call is the same as DeployDialog's doj write apart from its indexes, including the
        ' inner key.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(68084))), ElleFen.IconSet.SplitMenu(68088)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(firstData), ElleFen.IconSet.SplitMenu(68092))), ElleFen.IconSet.SplitMenu(68096)), ElleFen.NodeService.SplitMenu(62207)))), CBool(ElleFen.IconSet.SplitMenu(68100)))
        ' StreamTable fills dok from secondData, and its RegistryQueue value uses a different key
        ' from OpenToolbar's.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(68104))), ElleFen.IconSet.SplitMenu(68108)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(secondData), ElleFen.IconSet.SplitMenu(68112))), ElleFen.IconSet.SplitMenu(68116)), ElleFen.NodeService.SplitMenu(61508)))), CBool(ElleFen.IconSet.SplitMenu(68120)))
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(firstId), ElleFen.NodeService.SplitMenu(62254))
        ' Ends the same way as OpenToolbar, so after either method doj and dok have received the
        ' same closing calls.
        ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(secondId), ElleFen.NodeService.SplitMenu(61559))
    End Sub
End Class
End Namespace
