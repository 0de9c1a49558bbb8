' Writes records through the KASA_HAREKET_EKLE form's default instance. Each Friend Sub first logs
' the operation through SelectionLoader.IslemKaydet. It then runs passes that each build a DataSet
' from a form value, hand SelectionLoader.doi (or dok) to a setup call, and read that object into
' a typed local. A final call then receives that local, a combined date value, firstCaption and
' three values read back from the DataSet. The methods share the nextVersion field and the
' SelectionLoader members doi, dok, dpd and firstCaption, so each typed local is read only after
' the setup call that receives it. SplitMemory and DisposeOptions make the same calls with the
' ActionContext and PaneLayout sides swapped, ResolveMenu pairs a Class_SQL_Kasa pass with a
' Class_SQL_Banka pass, and SplitMenu works from a given H_ID.
Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen.GenelIslemler


Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' Shared by all four methods, each of which passes it as the first argument of every
    ''' RegistryQueue.SplitMenu call, paired with a value from the form or, in SplitMenu, also from
    ''' the looked-up DataSet.
    ''' </summary>
    Private nextVersion As Class1

    ''' <summary>
    ''' Runs a Class_SQL_Kasa pass driven by ActionContext(f), then a Class_SQL_Banka pass driven by
    ''' EmulatorContext(f). Each pass ends in a call that receives the pass's object, the combined
    ''' date value, firstCaption and three values read from that pass's DataSet.
    ''' </summary>
    Friend Sub ResolveMenu()
        ' My.Forms returns the form's default instance, creating it on first access, so every
        ' value below is read from that one instance rather than from a form passed in.
        Dim f As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' Records the operation before any data work; the three IconSet results are converted to
        ' Class_KayitGoster.ISLEM_BILGI_ID, SelectionLoader.ViewSerializer and Long to fit
        ' IslemKaydet's parameters.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(202952), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(86796), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(86800), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(86804)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim Ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Ds1 is taken from BuilderSettings over two nested LineManager calls that combine
        ' MenuSite(ActionContext(f)) with two NodeService values; the same
        ' MenuSite(ActionContext(f)) value is passed again, through NetworkQueue, on the next
        ' line.
        Ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ' Receives SelectionLoader.doi together with the form value, nextVersion and a flag made
        ' by comparing an IconSet result with zero; SqlKasa is read only after this call, so it
        ' sees whatever state the call leaves in doi.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86808) <> 0)
        Dim SqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        Dim Ds2 As DataSet
        ' Tarih is read twice, first from DT_TARIH to derive Str1 and then overwritten from
        ' PageDictionary(f); the order matters because Str1 depends on the first reading and
        ' EditorInfo on the second.
        Dim Tarih As DateTime = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str1 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str2 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Each of the three trailing arguments walks Ds1 through the same OptionsManager,
        ' DirectoryContext, FileStream, PartitionInvoker and PcitureQueue chain, differing only in
        ' the two IconSet indices and the NodeService key; the first is wrapped by NetworkQueue
        ' and the other two by Selection, so a change to how Ds1 is built reaches all three.
        ElleFen.TemplateAttribute.SplitMenu(SqlKasa, ElleFen.StubList.SplitMenu(Str1, Str2, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203009), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86812))), ElleFen.IconSet.SplitMenu(86816)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86820))), ElleFen.IconSet.SplitMenu(86824)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86828))), ElleFen.IconSet.SplitMenu(86832)), ElleFen.NodeService.SplitMenu(52233))))
        Ds2 = ElleFen.SymbolScope.SplitMenu()
        ' Second pass: Ds2 is built the same way but from EmulatorContext(f), and the last
        ' LineManager argument is a literal instead of a NodeService lookup.
        Ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(208453), ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(f))), "")))
        ' Uses SelectionLoader.dok rather than doi, so the second pass works on a separate shared
        ' object, which SqlBanka then reads.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.EmulatorContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86836) <> 0)
        Dim SqlBanka As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        ' Reset from DT_TARIH because the first pass left Tarih holding the PageDictionary(f)
        ' value.
        Tarih = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str3 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str4 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Same argument layout as the Class_SQL_Kasa call of the first pass, but every value read
        ' from a DataSet comes from Ds2.
        ElleFen.TemplateCollection.SplitMenu(SqlBanka, ElleFen.StubList.SplitMenu(Str3, Str4, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(251320), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86840))), ElleFen.IconSet.SplitMenu(86844)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86848))), ElleFen.IconSet.SplitMenu(86852)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86856))), ElleFen.IconSet.SplitMenu(86860)), ElleFen.NodeService.SplitMenu(4328))))
        ' Rebinds only the local f after its last read, so none of the calls above see the new
        ' value.
        f = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Runs two Class_SQL_Kasa passes over SelectionLoader.doi: the first built from
    ''' ActionContext(f) through MenuSettings and DeploymentInfo, the second from PaneLayout(f)
    ''' through DockingPaneList and TemplateAttribute. DisposeOptions makes the same calls with the
    ''' two form sides swapped, so keep the two methods in step.
    ''' </summary>
    Friend Sub SplitMemory()
        Dim f As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' Differs from the other log calls only in the NodeService and IconSet lookups it passes;
        ' the second argument is the same lookup in every method here.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(251351), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(86864), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(86868), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(86872)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim Ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86876) <> 0)
        ' Read after MenuSettings so it reflects that call; the second pass reads doi again, after
        ' a different setup call, into SqlKasa2.
        Dim SqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        Dim Ds2 As DataSet
        ' Str1 needs the DT_TARIH reading, so it is computed before Tarih is replaced by
        ' PageDictionary(f).
        Dim Tarih As DateTime = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str1 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str2 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Finishes the ActionContext side through DeploymentInfo with SqlKasa and the three Ds1
        ' values; DisposeOptions sends its PaneLayout side through this same call and NodeService
        ' key.
        ElleFen.DeploymentInfo.SplitMenu(SqlKasa, ElleFen.StubList.SplitMenu(Str1, Str2, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203447), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86880))), ElleFen.IconSet.SplitMenu(86884)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86888))), ElleFen.IconSet.SplitMenu(86892)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86896))), ElleFen.IconSet.SplitMenu(86900)), ElleFen.NodeService.SplitMenu(52233))))
        Ds2 = ElleFen.SymbolScope.SplitMenu()
        ' Ds2 uses the same NodeService keys as Ds1 but takes the form value from PaneLayout(f)
        ' instead of ActionContext(f).
        Ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.PaneLayout.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ' DockingPaneList sets up doi from the PaneLayout side before SqlKasa2 is read from it.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.PaneLayout.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86904) <> 0)
        Dim SqlKasa2 As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' Reset from DT_TARIH because the first pass left Tarih holding the PageDictionary(f)
        ' value.
        Tarih = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str3 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str4 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Finishes the PaneLayout side through TemplateAttribute, the call ResolveMenu and
        ' DisposeOptions use for their ActionContext side.
        ElleFen.TemplateAttribute.SplitMenu(SqlKasa2, ElleFen.StubList.SplitMenu(Str3, Str4, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203472), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86908))), ElleFen.IconSet.SplitMenu(86912)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86916))), ElleFen.IconSet.SplitMenu(86920)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86924))), ElleFen.IconSet.SplitMenu(86928)), ElleFen.NodeService.SplitMenu(52233))))
        ' As in the other methods, only the local f is rebound, after all reads.
        f = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Mirror of SplitMemory: the ActionContext side goes through DockingPaneList and
    ''' TemplateAttribute, and the PaneLayout side through MenuSettings and DeploymentInfo, with the
    ''' same NodeService key for each final call as its counterpart there.
    ''' </summary>
    Friend Sub DisposeOptions()
        Dim f As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' Logged with its own NodeService and IconSet lookups before either pass runs.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(251398), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(86932), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(86936), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(86940)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim Ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ' Sets up doi from the ActionContext side; SqlKasa is read only after this call.
        ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86944) <> 0)
        Dim SqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        Dim Ds2 As DataSet
        Dim Tarih As DateTime = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str1 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str2 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Uses the same NodeService key as SplitMemory's PaneLayout-side TemplateAttribute call,
        ' but here with the ActionContext-side values from Ds1.
        ElleFen.TemplateAttribute.SplitMenu(SqlKasa, ElleFen.StubList.SplitMenu(Str1, Str2, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203472), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86948))), ElleFen.IconSet.SplitMenu(86952)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86956))), ElleFen.IconSet.SplitMenu(86960)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(86964))), ElleFen.IconSet.SplitMenu(86968)), ElleFen.NodeService.SplitMenu(52233))))
        Ds2 = ElleFen.SymbolScope.SplitMenu()
        Ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.PaneLayout.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ' The second setup goes through MenuSettings with the PaneLayout value, the reverse of
        ' SplitMemory's order.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.PaneLayout.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(86972) <> 0)
        Dim SqlKasa2 As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        Tarih = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str3 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str4 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Ends the PaneLayout side through DeploymentInfo with Ds2's values and the key
        ' SplitMemory uses on its ActionContext side.
        ElleFen.DeploymentInfo.SplitMenu(SqlKasa2, ElleFen.StubList.SplitMenu(Str3, Str4, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(203447), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86976))), ElleFen.IconSet.SplitMenu(86980)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86984))), ElleFen.IconSet.SplitMenu(86988)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(86992))), ElleFen.IconSet.SplitMenu(86996)), ElleFen.NodeService.SplitMenu(52233))))
        f = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Works from an existing H_ID rather than from two form sides. It fetches a number for H_ID,
    ''' logs with that number and loads Ds1 by H_ID. It then passes SqlKasa, an id read from Ds1,
    ''' and the form's date and DataSet values to PageProvider. Only one Class_SQL_Kasa local is
    ''' used, though doi is set up twice.
    ''' </summary>
    Friend Sub SplitMenu(H_ID As Long)
        Dim f As KASA_HAREKET_EKLE = My.Forms.KASA_HAREKET_EKLE
        ' SonNumaraGetir's result is kept in SelectionLoader.dpd and passed as the log call's
        ' number on the next line, where the other methods pass a CLng-converted IconSet lookup.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(H_ID, ElleFen.NodeService.SplitMenu(61268), ElleFen.NodeService.SplitMenu(167474))
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(203556), ElleFen.NodeService.SplitMenu(251198), CType(ElleFen.IconSet.SplitMenu(87000), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(87004), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
        Dim Ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Ds1 comes from H_ID alone: StubList places DeviceResolver(H_ID) between two NodeService
        ' values, with no form value involved.
        Ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(251445), ElleFen.DeviceResolver.SplitMenu(H_ID), ElleFen.NodeService.SplitMenu(2067)))
        ' The first doi setup takes both its value and the RegistryQueue partner of nextVersion
        ' from Ds1 rather than from the form.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(87008))), ElleFen.IconSet.SplitMenu(87012)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(87016))), ElleFen.IconSet.SplitMenu(87020)), ElleFen.NodeService.SplitMenu(86163)))), ElleFen.IconSet.SplitMenu(87024) <> 0)
        Dim Ds2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Ds2 is built from ActionContext(f) exactly as in the other methods' first pass.
        Ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(2067))))
        ' doi is set up a second time, now from the form; SqlKasa is read after this call, so it
        ' reflects the later setup.
        ElleFen.MenuSettings.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionContext.SplitMenu(f))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.IconSet.SplitMenu(87028) <> 0)
        Dim SqlKasa As Class_SQL_Kasa = ElleFen.SelectionLoader.doi
        ' KayitId is read from Ds1 through the same chain used for the other DataSet values, with
        ' the NodeService key that SonNumaraGetir received above; the result is converted to Long
        ' on assignment.
        Dim KayitId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds1), ElleFen.IconSet.SplitMenu(87032))), ElleFen.IconSet.SplitMenu(87036)), ElleFen.NodeService.SplitMenu(61268)))
        ' Str1 is that same key again and goes with KayitId to PageProvider.
        Dim Str1 As String = ElleFen.NodeService.SplitMenu(61268)
        ' As elsewhere, DT_TARIH is read before PageDictionary(f) overwrites Tarih, because Str2
        ' depends on it.
        Dim Tarih As DateTime = ElleFen.PageStack.SplitMenu(f.DT_TARIH)
        Dim Str2 As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(Tarih))
        Dim Str3 As String = ElleFen.NodeService.SplitMenu(1259)
        Tarih = ElleFen.PageStack.SplitMenu(ElleFen.PageDictionary.SplitMenu(f))
        ' Unlike the other final calls, PageProvider also gets KayitId and Str1 ahead of the
        ' combined date value; its three trailing values come from Ds2, while KayitId comes from
        ' Ds1.
        ElleFen.PageProvider.SplitMenu(SqlKasa, KayitId, Str1, ElleFen.StubList.SplitMenu(Str2, Str3, ElleFen.EditorInfo.SplitMenu(Tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(202897), ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileSettings.SplitMenu(f)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorList.SplitMenu(f))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(87040))), ElleFen.IconSet.SplitMenu(87044)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(87048))), ElleFen.IconSet.SplitMenu(87052)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds2), ElleFen.IconSet.SplitMenu(87056))), ElleFen.IconSet.SplitMenu(87060)), ElleFen.NodeService.SplitMenu(52233))))
        ' Rebinding the local f here affects none of the calls above.
        f = ElleFen.LineTablePartitionSettings.nextVersion
    End Sub

End Class
End Namespace
