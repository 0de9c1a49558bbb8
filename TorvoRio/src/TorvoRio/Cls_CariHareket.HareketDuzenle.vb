' Groups six routines of Cls_CariHareket that act on a record identified by hareketId and, in some
' of them, a second record identified by altHareketId. AddPage, TestPackage and AttachSolution
' fill the default instance of the CARI_HAREKET_EKLE form. They bind lists built from DataSets,
' load the record or records, copy values derived from them into parts of the form, set shared
' members on StoreFactory and SelectionLoader, and then show the form through ActivityTable.
' DisableSolution, ResolveMenu and AddDeployment show no form: each computes SelectionLoader.dpd
' with SonNumaraGetir, passes it to IslemKaydet, loads the record, and hands derived values to
' calls on SelectionLoader.doj (and doi), ending with ActionType or NodeLoader calls keyed by the
' ids. Data moves between steps through ElleFen members rather than return values, so each routine
' relies on the order of its own steps.
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Runs the non-form path for one record: it registers the operation via IslemKaydet, then
    ''' applies values from the record to SelectionLoader.doj through AssistantQueue. It differs
    ''' from ResolveMenu only in the IslemKaydet key, the AssistantQueue call and the key
    ''' NodeService.SplitMenu(62207) used for the second derived value.
    ''' </summary>
    Friend Sub DisableSolution(ByVal hareketId As Long)
        ' dpd is assigned first because IslemKaydet on the next line reads SelectionLoader.dpd as
        ' an argument. Moving this line after it would pass whatever dpd held from an earlier
        ' call.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(hareketId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ' CType from a number to an enum does not check the value in VB, so a number with no named
        ' member of ISLEM_BILGI_ID or ViewSerializer still converts without an error. The Nothing
        ' argument is passed as is.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(209682), ElleFen.NodeService.SplitMenu(208281), CType(ElleFen.IconSet.SplitMenu(67500), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(67504), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Loads the record for hareketId. Both values derived in the next statement come from this
        ' ds, so it has to be filled before that call runs.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(208779), ElleFen.DeviceResolver.SplitMenu(hareketId), ElleFen.NodeService.SplitMenu(2067)))
        ' Two values are derived from ds through the same nested chain (OptionsManager,
        ' DirectoryContext, FileStream, PartitionInvoker, PcitureQueue), differing only in their
        ' IconSet indices and NodeService keys. The second is also passed through RegistryQueue
        ' with nextVersion. The last argument is a Boolean: if IconSet.SplitMenu(67524) yields 0
        ' it is False, and any other number, for example 1 or -1, gives True.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(67508))), ElleFen.IconSet.SplitMenu(67512)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(67516))), ElleFen.IconSet.SplitMenu(67520)), ElleFen.NodeService.SplitMenu(62207)))), ElleFen.IconSet.SplitMenu(67524) <> 0)
        ' Runs after the AssistantQueue call, so it receives doj as that call left it, together
        ' with hareketId and the same NodeService key used for SonNumaraGetir.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(hareketId), ElleFen.NodeService.SplitMenu(62254))
    End Sub

    ''' <summary>
    ''' Prepares and shows the CARI_HAREKET_EKLE form for a single record. AddPage is the only one
    ''' of the three form routines that also fills the SelectionSerializer part of the form and
    ''' never loads a second record.
    ''' </summary>
    Friend Sub AddPage(ByVal hareketId As Long)
        ' CByte raises an OverflowException when the value is outside 0 to 255. For example, 255
        ' converts and 256 throws before any list or record is loaded.
        ElleFen.StoreFactory.nextVersion = CByte(ElleFen.IconSet.SplitMenu(67528))
        Dim dsListe As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Builds the list DataSet for the StubConverter part of the form. It needs no id, so the
        ' same list is loaded no matter which record is being shown.
        dsListe = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209439))
        ' My.Forms returns one default instance until it is disposed, so these calls, the frm
        ' variable and the ActivityTable call all act on the same form object.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsListe), ElleFen.IconSet.SplitMenu(67532)))
        ' DomainSettings and PackageStack follow the list binding with two fixed keys on the same
        ' StubConverter part. Later in this routine, ClientEventArgs writes the record's value
        ' into that same part.
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))
        Dim dsHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Loads the record for hareketId. Every value copied into the form below is derived from
        ' this dsHareket.
        dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(hareketId)))
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' firstCaption is set before any value is copied into the form and well before the dialog
        ' opens, so code that runs during those steps sees the current hareketId rather than a
        ' value left by an earlier call.
        ElleFen.StoreFactory.firstCaption = hareketId
        ' The SelectionSerializer and DeploymentInvoker parts both receive values through
        ' ServerInfo with the same key 84057. They differ only in the IconSet indices passed down
        ' the chain.
        ElleFen.DialogEditor.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(frm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67536))), ElleFen.IconSet.SplitMenu(67540)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.DialogEditor.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(frm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67544))), ElleFen.IconSet.SplitMenu(67548)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupDesigner.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67552))), ElleFen.IconSet.SplitMenu(67556)), ElleFen.NodeService.SplitMenu(84184))))
        ' Fills the AddinStream part. firstPropStore is read back from this same part just before
        ' the dialog opens, so this call has to come first.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67560))), ElleFen.IconSet.SplitMenu(67564)), ElleFen.NodeService.SplitMenu(84094))))
        ' ClientEventArgs writes the record's value into the StubConverter part, which the
        ' ConnectionSet, DomainSettings and PackageStack calls above had already set up with the
        ' list.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubConverter.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67568))), ElleFen.IconSet.SplitMenu(67572)), ElleFen.NodeService.SplitMenu(79175))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.StubConverter.SplitMenu(frm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67576))), ElleFen.IconSet.SplitMenu(67580)), ElleFen.NodeService.SplitMenu(62166))))
        ' Unlike the other fields, this value passes through DirectoryStack with nextVersion and a
        ' FORMATLAMATIPI value before Selection and TreeNodeDesigner. As with the other enum
        ' casts, any number converts to FORMATLAMATIPI.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapLoader.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67584))), ElleFen.IconSet.SplitMenu(67588)), ElleFen.NodeService.SplitMenu(84227))), CType(ElleFen.IconSet.SplitMenu(67592), Class1.FORMATLAMATIPI))))
        ' SeciliCariHareketTipi and firstPropStore are set immediately before the form is shown,
        ' so they hold these values when the dialog opens.
        ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(67596), Cls_CariHareket.Cari_Hareket_Tipi)
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.AddinStream.SplitMenu(frm))
        ' ActivityTable receives the default form instance and returns a DialogResult. This
        ' routine does not branch on that result.
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
        frm = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Same sequence as DisableSolution, with a different IslemKaydet key, ProjectDictionary in
    ''' place of AssistantQueue, and key 84227 for the second derived value.
    ''' </summary>
    Friend Sub ResolveMenu(ByVal hareketId As Long)
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(hareketId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(209717), ElleFen.NodeService.SplitMenu(208281), CType(ElleFen.IconSet.SplitMenu(67600), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(67604), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(208779), ElleFen.DeviceResolver.SplitMenu(hareketId), ElleFen.NodeService.SplitMenu(2067)))
        ' The Boolean argument follows the same rule as in DisableSolution:
        ' IconSet.SplitMenu(67624) equal to 0 gives False, and any other value gives True.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(67608))), ElleFen.IconSet.SplitMenu(67612)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(67616))), ElleFen.IconSet.SplitMenu(67620)), ElleFen.NodeService.SplitMenu(84227)))), ElleFen.IconSet.SplitMenu(67624) <> 0)
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(hareketId), ElleFen.NodeService.SplitMenu(62254))
    End Sub

    ''' <summary>
    ''' Form path for a record together with a sub-record. It follows AddPage's steps but adds a
    ''' second list and fills the Stub part of the form from the altHareketId record. It does not
    ''' fill the SelectionSerializer part.
    ''' </summary>
    Friend Sub TestPackage(ByVal hareketId As Long, ByVal altHareketId As Long)
        ElleFen.StoreFactory.nextVersion = CByte(ElleFen.IconSet.SplitMenu(67628))
        Dim dsListe As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsListe = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209439))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsListe), ElleFen.IconSet.SplitMenu(67632)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))
        ' A second, id-independent list is built for the Stub part of the form and configured with
        ' its own DomainSettings and PackageStack keys, mirroring the StubConverter setup above.
        Dim dsListe2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsListe2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209756))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsListe2), ElleFen.IconSet.SplitMenu(67636)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(52233))
        ElleFen.PackageStack.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(26465))
        ' This first ClientEventArgs call on the Stub part passes
        ' ProjectTypePartitionSettings.nextVersion. A later ClientEventArgs call on the same part,
        ' fed from dsAltHareket, runs after it.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim dsAltHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Loads the sub-record for altHareketId with its own query key. Only the Stub-part values
        ' below are derived from it, while all other form values come from dsHareket.
        dsAltHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209894), ElleFen.DeviceResolver.SplitMenu(altHareketId)))
        Dim dsHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(hareketId)))
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ElleFen.StoreFactory.firstCaption = hareketId
        ElleFen.DialogEditor.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(frm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67640))), ElleFen.IconSet.SplitMenu(67644)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupDesigner.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67648))), ElleFen.IconSet.SplitMenu(67652)), ElleFen.NodeService.SplitMenu(84184))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67656))), ElleFen.IconSet.SplitMenu(67660)), ElleFen.NodeService.SplitMenu(84094))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubConverter.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67664))), ElleFen.IconSet.SplitMenu(67668)), ElleFen.NodeService.SplitMenu(79175))))
        ' The Stub part receives two values from the sub-record: one through Selection with key
        ' 84368, and one through NodeInfo and PluginDictionary with key 61190.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.Stub.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67672))), ElleFen.IconSet.SplitMenu(67676)), ElleFen.NodeService.SplitMenu(84368))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.Stub.SplitMenu(frm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67680))), ElleFen.IconSet.SplitMenu(67684)), ElleFen.NodeService.SplitMenu(61190))))
        ' Uses key 84227 for the BitmapLoader value. AttachSolution uses 62207 at the same step,
        ' which is the only difference between the two routines.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapLoader.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67688))), ElleFen.IconSet.SplitMenu(67692)), ElleFen.NodeService.SplitMenu(84227))), CType(ElleFen.IconSet.SplitMenu(67696), Class1.FORMATLAMATIPI))))
        ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(67700), Cls_CariHareket.Cari_Hareket_Tipi)
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.AddinStream.SplitMenu(frm))
        ' Shows the same default instance that frm refers to. All form parts,
        ' StoreFactory.firstCaption and SeciliCariHareketTipi have been set by this point.
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
        frm = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Identical to TestPackage step for step, with different IconSet indices and key 62207 for the
    ''' value passed through DirectoryStack into the BitmapLoader part.
    ''' </summary>
    Friend Sub AttachSolution(ByVal hareketId As Long, ByVal altHareketId As Long)
        ElleFen.StoreFactory.nextVersion = CByte(ElleFen.IconSet.SplitMenu(67704))
        Dim dsListe As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsListe = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209439))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsListe), ElleFen.IconSet.SplitMenu(67708)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8743))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubConverter.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(8725))
        Dim dsListe2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsListe2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(209756))
        ElleFen.ConnectionSet.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsListe2), ElleFen.IconSet.SplitMenu(67712)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(52233))
        ElleFen.PackageStack.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.NodeService.SplitMenu(26465))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.Stub.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim dsAltHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsAltHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209894), ElleFen.DeviceResolver.SplitMenu(altHareketId)))
        Dim dsHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(hareketId)))
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ElleFen.StoreFactory.firstCaption = hareketId
        ElleFen.DialogEditor.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(frm), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67716))), ElleFen.IconSet.SplitMenu(67720)), ElleFen.NodeService.SplitMenu(84057))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupDesigner.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67724))), ElleFen.IconSet.SplitMenu(67728)), ElleFen.NodeService.SplitMenu(84184))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67732))), ElleFen.IconSet.SplitMenu(67736)), ElleFen.NodeService.SplitMenu(84094))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubConverter.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67740))), ElleFen.IconSet.SplitMenu(67744)), ElleFen.NodeService.SplitMenu(79175))))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.Stub.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67748))), ElleFen.IconSet.SplitMenu(67752)), ElleFen.NodeService.SplitMenu(84368))))
        ElleFen.PluginDictionary.SplitMenu(ElleFen.Stub.SplitMenu(frm), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67756))), ElleFen.IconSet.SplitMenu(67760)), ElleFen.NodeService.SplitMenu(61190))))
        ' This value is built from dsHareket with key 62207, the same key DisableSolution uses for
        ' its second derived value. The result passes through DirectoryStack with nextVersion and
        ' a FORMATLAMATIPI value.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapLoader.SplitMenu(frm), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67764))), ElleFen.IconSet.SplitMenu(67768)), ElleFen.NodeService.SplitMenu(62207))), CType(ElleFen.IconSet.SplitMenu(67772), Class1.FORMATLAMATIPI))))
        ' Any number converts to Cari_Hareket_Tipi here, because CType to an enum does not check
        ' for a named member.
        ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(67776), Cls_CariHareket.Cari_Hareket_Tipi)
        ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.AddinStream.SplitMenu(frm))
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
        frm = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Non-form path for a record and its sub-record. The doj half repeats ResolveMenu's calls, and
    ''' a parallel doi half applies the sub-record through MenuSettings and NodeLoader.
    ''' </summary>
    Friend Sub AddDeployment(ByVal hareketId As Long, ByVal altHareketId As Long)
        ' SonNumaraGetir uses hareketId only, and dpd is then passed to IslemKaydet with key
        ' 209993. The sub-record takes no part in this numbering.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(hareketId, ElleFen.NodeService.SplitMenu(62254), ElleFen.NodeService.SplitMenu(165602))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(209993), ElleFen.NodeService.SplitMenu(208281), CType(ElleFen.IconSet.SplitMenu(67780), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(67784), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim dsHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209583), ElleFen.DeviceResolver.SplitMenu(hareketId)))
        Dim dsAltHareket As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Both DataSets are loaded before either apply call, because the ProjectDictionary and
        ' MenuSettings calls each draw from one of them.
        dsAltHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(209894), ElleFen.DeviceResolver.SplitMenu(altHareketId)))
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67788))), ElleFen.IconSet.SplitMenu(67792)), ElleFen.NodeService.SplitMenu(62166))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(67796))), ElleFen.IconSet.SplitMenu(67800)), ElleFen.NodeService.SplitMenu(84227)))), ElleFen.IconSet.SplitMenu(67804) <> 0)
        ' Mirrors the ProjectDictionary call, with doi in place of doj, values from dsAltHareket,
        ' keys 61190 and 86163, and NodeService.SplitMenu(26465). Its flag is False only when
        ' IconSet.SplitMenu(67824) yields 0.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67808))), ElleFen.IconSet.SplitMenu(67812)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAltHareket), ElleFen.IconSet.SplitMenu(67816))), ElleFen.IconSet.SplitMenu(67820)), ElleFen.NodeService.SplitMenu(86163)))), ElleFen.IconSet.SplitMenu(67824) <> 0)
        ' The closing calls run in the same order as the apply calls: first doj with hareketId,
        ' then doi with altHareketId and key 61268.
        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(hareketId), ElleFen.NodeService.SplitMenu(62254))
        ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(altHareketId), ElleFen.NodeService.SplitMenu(61268))
    End Sub

End Class
End Namespace
