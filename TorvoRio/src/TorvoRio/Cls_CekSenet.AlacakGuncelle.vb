' SplitMemory gathers values for one entry keyed by e and hands them to a chain of ElleFen calls.
' It first stores a number from SonNumaraGetir in SelectionLoader.dpd and logs the step through
' IslemKaydet. It then loads DataSets keyed by e, x and o, plus one keyed by text typed on the
' form. Each later call mixes fields read from those DataSets with values read off the
' CEK_SENET_EKLE form and with Me.nextVersion, and targets SelectionLoader.dol, doj or doo. The
' order is fixed because each DataSet must be loaded before the calls that read it.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ''' <summary>
    ''' e keys the dsCekSenet and dsHareket reads and is also passed straight to SonNumaraGetir,
    ''' ReferenceScope and ViewConverter, while o keys dsCari. x is optional and defaults to 0, so
    ''' unless a caller passes a value above the IconSet limit tested below, the whole dsFatura
    ''' branch is skipped.
    ''' </summary>
    Friend Sub SplitMemory(ByVal e As Long, ByVal m As Long, ByVal o As Long, Optional ByVal x As Long = 0)
        ' My.Forms returns the project's default instance, so every value read below comes from
        ' whatever is currently on that open form, not from a fresh copy.
        Dim frmCekSenet As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE
        ' This must run before kayitId is taken from dpd a few lines down; reversing them would
        ' log whatever dpd held before this call.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(e, ElleFen.NodeService.SplitMenu(40773), ElleFen.NodeService.SplitMenu(71622))
        Dim islemBaslik As String = ElleFen.NodeService.SplitMenu(213643)
        Dim islemAciklama As String = ElleFen.NodeService.SplitMenu(212403)
        ' These two integers are cast to the Class_KayitGoster.ISLEM_BILGI_ID and
        ' SelectionLoader.ViewSerializer enums when they are passed to IslemKaydet.
        Dim islemBilgiId As Integer = ElleFen.IconSet.SplitMenu(69580)
        Dim islemTipi As Integer = ElleFen.IconSet.SplitMenu(69584)
        Dim kayitId As Long = ElleFen.SelectionLoader.dpd
        Dim dsCekSenet As DataSet
        Dim dsFatura As DataSet
        Dim dsCari As DataSet
        Dim dsAyar As DataSet
        Dim dsHareket As DataSet
        ' Logs the operation before any data is loaded. It passes the new number as the record id
        ' and two form-derived values, each reached through DialogSettings and PageStack, then
        ' OptionsLoader or TextFileTable, and finally converted by FunctionInvoker.
        ElleFen.SelectionLoader.IslemKaydet(islemBaslik, islemAciklama, CType(islemBilgiId, Class_KayitGoster.ISLEM_BILGI_ID), CType(islemTipi, ElleFen.SelectionLoader.ViewSerializer), kayitId, ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))))
        dsCekSenet = ElleFen.SymbolScope.SplitMenu
        ' StubList builds the query text from a fixed NodeService piece, the converted e and a
        ' trailing piece, and BuilderSettings returns the DataSet. The same trailing text is
        ' reused for the dsFatura and dsCari reads.
        dsCekSenet = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212725), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(2067)))
        dsFatura = ElleFen.SymbolScope.SplitMenu
        ' When this test fails, dsFatura keeps its SymbolScope value, and neither the faturaId
        ' lookup nor the PluginProvider call happens.
        If (x > ElleFen.IconSet.SplitMenu(69588)) Then
            dsFatura = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212814), ElleFen.DeviceResolver.SplitMenu(x), ElleFen.NodeService.SplitMenu(2067)))
            ' faturaId starts from an IconSet value and is replaced only when the dsFatura check
            ' that follows exceeds its limit. When that check fails, this default is what
            ' PluginProvider receives.
            Dim faturaId As Long = ElleFen.IconSet.SplitMenu(69592)
            If (ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFatura), ElleFen.IconSet.SplitMenu(69596)))) > ElleFen.IconSet.SplitMenu(69600)) Then
                ' Reads one field from the DataSet: OptionsManager, DirectoryContext and
                ' FileStream reach into it, PartitionInvoker and PcitureQueue pick the entry by an
                ' index and a NodeService name, and NetworkQueue yields the Long. The same read
                ' chain recurs throughout the method, with Selection in place of NetworkQueue in
                ' some reads.
                faturaId = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFatura), ElleFen.IconSet.SplitMenu(69604))), ElleFen.IconSet.SplitMenu(69608)), ElleFen.NodeService.SplitMenu(46091)))
            End If
            ' This check uses its own limits, separate from the faturaId test, so PluginProvider
            ' can run even when faturaId kept its default.
            If (ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFatura), ElleFen.IconSet.SplitMenu(69612)))) > ElleFen.IconSet.SplitMenu(69616)) Then
                ' Targets SelectionLoader.dol. The NodeService text that names the dsFatura field
                ' is also passed on its own as the next argument, the same pairing used in the
                ' ServerOptions and ConfigEventArgs calls. The form text is built by StubList from
                ' two form values around a fixed separator. The last two arguments are flags
                ' formed by testing IconSet values against 0.
                ElleFen.PluginProvider.SplitMenu(ElleFen.SelectionLoader.dol, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFatura), ElleFen.IconSet.SplitMenu(69620))), ElleFen.IconSet.SplitMenu(69624)), ElleFen.NodeService.SplitMenu(62285))), ElleFen.NodeService.SplitMenu(62285), faturaId, ElleFen.SelectionLoader.firstCaption, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(frmCekSenet)))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsFatura), ElleFen.IconSet.SplitMenu(69628))), ElleFen.IconSet.SplitMenu(69632)), ElleFen.NodeService.SplitMenu(61000))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCekSenet), ElleFen.IconSet.SplitMenu(69636))), ElleFen.IconSet.SplitMenu(69640)), ElleFen.NodeService.SplitMenu(40773))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCekSenet), ElleFen.IconSet.SplitMenu(69644))), ElleFen.IconSet.SplitMenu(69648)), ElleFen.NodeService.SplitMenu(90632))), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(frmCekSenet))), (ElleFen.IconSet.SplitMenu(69652) <> 0), (ElleFen.IconSet.SplitMenu(69656) <> 0))
            End If
        End If
        ' This is the first of two ProjectDictionary calls on SelectionLoader.doj. Here both the
        ' value and the text paired with Me.nextVersion come from dsCekSenet, while the final call
        ' takes them from the form.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCekSenet), ElleFen.IconSet.SplitMenu(69660))), ElleFen.IconSet.SplitMenu(69664)), ElleFen.NodeService.SplitMenu(212923))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCekSenet), ElleFen.IconSet.SplitMenu(69668))), ElleFen.IconSet.SplitMenu(69672)), ElleFen.NodeService.SplitMenu(90877)))), (ElleFen.IconSet.SplitMenu(69676) <> 0))
        dsCari = ElleFen.SymbolScope.SplitMenu
        dsCari = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212958), ElleFen.DeviceResolver.SplitMenu(o), ElleFen.NodeService.SplitMenu(2067)))
        dsAyar = ElleFen.SymbolScope.SplitMenu
        ' Unlike the other reads, dsAyar is keyed by text from the form rather than by a numeric
        ' parameter. Single quotes in that text are doubled before the nested LineManager calls
        ' join it into the query text, so an apostrophe typed on the form cannot end the quoted
        ' literal early.
        dsAyar = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(frmCekSenet)).Replace("'", "''")), ElleFen.NodeService.SplitMenu(2067))))
        ' Posts against doj using the dsCari field paired with its name, Nothing in the sixth
        ' position, and three dsAyar fields. ConfigEventArgs next reads the same three dsAyar
        ' field names.
        ElleFen.ServerOptions.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCari), ElleFen.IconSet.SplitMenu(69680))), ElleFen.IconSet.SplitMenu(69684)), ElleFen.NodeService.SplitMenu(62254))), ElleFen.NodeService.SplitMenu(62254), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(frmCekSenet)))), ElleFen.SelectionLoader.firstCaption, Nothing, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(frmCekSenet)), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(frmCekSenet))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69688))), ElleFen.IconSet.SplitMenu(69692)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69696))), ElleFen.IconSet.SplitMenu(69700)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69704))), ElleFen.IconSet.SplitMenu(69708)), ElleFen.NodeService.SplitMenu(8743))))
        ' Targets doo with the dsCekSenet field paired with its name, two StubList-built texts
        ' from different form controls, and Nothing in the ninth position.
        ElleFen.ConfigEventArgs.SplitMenu(ElleFen.SelectionLoader.doo, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsCekSenet), ElleFen.IconSet.SplitMenu(69712))), ElleFen.IconSet.SplitMenu(69716)), ElleFen.NodeService.SplitMenu(40773))), ElleFen.NodeService.SplitMenu(40773), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(frmCekSenet)))), ElleFen.SelectionLoader.firstCaption, ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(frmCekSenet)), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.QueueScope.SplitMenu(frmCekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(frmCekSenet)))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(frmCekSenet)), Nothing, ElleFen.ToolboxSet.SplitMenu(ElleFen.OutlineStream.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(frmCekSenet))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandStream.SplitMenu(frmCekSenet)), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(frmCekSenet))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69720))), ElleFen.IconSet.SplitMenu(69724)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69728))), ElleFen.IconSet.SplitMenu(69732)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(69736))), ElleFen.IconSet.SplitMenu(69740)), ElleFen.NodeService.SplitMenu(8743))))
        ' Passes e directly along with fifteen form values in three groups of five. For each of
        ' the StubSettings, DriveSet and NodeList controls, the group holds a MenuSite value
        ' converted by NetworkQueue and a ClientLayout value, followed by three AssemblyInfo reads
        ' of other form members.
        ElleFen.ReferenceScope.SplitMenu(ElleFen.SelectionLoader.doo, e, ElleFen.IconSet.SplitMenu(69744), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubSettings.SplitMenu(frmCekSenet))), ElleFen.ClientLayout.SplitMenu(ElleFen.StubSettings.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionSettings.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileDictionary.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandInvoker.SplitMenu(frmCekSenet)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DriveSet.SplitMenu(frmCekSenet))), ElleFen.ClientLayout.SplitMenu(ElleFen.DriveSet.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DeviceTree.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.StoreSite.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DatabaseAttribute.SplitMenu(frmCekSenet)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.NodeList.SplitMenu(frmCekSenet))), ElleFen.ClientLayout.SplitMenu(ElleFen.NodeList.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ClientService.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.MemoryOptions.SplitMenu(frmCekSenet)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ProcessEventArgs.SplitMenu(frmCekSenet)))
        dsHareket = ElleFen.SymbolScope.SplitMenu
        ' Keyed by e like dsCekSenet but with a different trailing text, so this is a separate
        ' read rather than a reuse of the earlier DataSet.
        dsHareket = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(213418), ElleFen.DeviceResolver.SplitMenu(e), ElleFen.NodeService.SplitMenu(213694)))
        ' Combines doo, e and a dsHareket field with form values. The ActionSet control supplies
        ' both the MenuSite and ClientLayout arguments, and the same MenuSite value is used again
        ' in the next call.
        ElleFen.ViewConverter.SplitMenu(ElleFen.SelectionLoader.doo, e, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsHareket), ElleFen.IconSet.SplitMenu(69748))), ElleFen.IconSet.SplitMenu(69752)), ElleFen.NodeService.SplitMenu(62285))), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(frmCekSenet)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(frmCekSenet)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(69756)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(frmCekSenet))), ElleFen.ClientLayout.SplitMenu(ElleFen.ActionSet.SplitMenu(frmCekSenet)), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(frmCekSenet))))
        ' This second ProjectDictionary call on doj keeps the NodeService text and the flag
        ' pattern of the first. Its value comes from the ActionSet control, the same control whose
        ' text keyed dsAyar.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(frmCekSenet))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(Me.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(frmCekSenet))), (ElleFen.IconSet.SplitMenu(69760) <> 0))
        ' Rebinding the local variable here leaves the form instance returned by My.Forms
        ' unchanged.
        frmCekSenet = ElleFen.DatabaseScopePartitionSettings.nextVersion
    End Sub
End Class
End Namespace
