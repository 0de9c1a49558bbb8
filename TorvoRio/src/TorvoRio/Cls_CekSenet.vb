' Fills the default CEK_SENET_EKLE form through two routines that run the same fixed sequence of
' calls into ElleFen helpers. Each routine reads three looked-up values, records the operation
' with IslemKaydet, then builds a DataSet. It then hands values read from the form and cells taken
' from that DataSet to a chain of calls that share ElleFen.SelectionLoader.doo and doj. A record
' id read back from doo after the IconManager call feeds the two calls that follow. The routines
' differ in the key values they pass and in the two doj-based helpers they call last.
Namespace TorvoRio
Partial Public Class Cls_CekSenet

    ''' <summary>
    ''' Created once per Cls_CekSenet object, and this same instance goes to every
    ''' RegistryQueue.SplitMenu call in both routines, together with a value read from the form.
    ''' </summary>
    Dim yardimci As New Class1
    ''' <summary>
    ''' Set once, when the object is constructed; CBool turns a numeric 0 into False and any other
    ''' number into True, and throws on text that is neither numeric nor True/False.
    ''' </summary>
    Friend Aktif As Boolean = CBool(ElleFen.IconSet.SplitMenu(73576))
#Region "METHODS"
    ''' <summary>
    ''' The order is needed: ds must exist before the three DataSet lookups in the IconManager call,
    ''' and kayit_id must be read from doo before ReferenceScope and EditorDictionary, which both
    ''' take it; the doj-based calls come last.
    ''' </summary>
    Sub Kayit_Formu_Ac_ve_Doldur()
        ' My.Forms returns the project's default instance of the form and creates it on first
        ' access, so both routines work on one shared form object.
        Dim Kayit_Formu As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE

        ' These three values are only forwarded to IslemKaydet; the implicit conversion to Integer
        ' or Long throws here if the looked-up value is not numeric or is out of range.
        Dim kayit_bilgi_id As Integer = ElleFen.IconSet.SplitMenu(68908)
        Dim kayit_model As Integer = ElleFen.IconSet.SplitMenu(68912) '0 seçilirse List -1 Seçilirse Kartlar Açılır
        Dim kayit_oid As Long = ElleFen.IconSet.SplitMenu(68916)
        Dim ds As DataSet
        Dim kayit_id As Long

        ' Runs before anything reads or fills the form; the last two arguments start from the same
        ' DialogSettings/PageStack path on the form and differ only in OptionsLoader versus
        ' TextFileTable.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(212360), ElleFen.NodeService.SplitMenu(212403), kayit_bilgi_id, kayit_model, kayit_oid, ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Kayit_Formu)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Kayit_Formu)))))
        ' The DataSet obtained here is replaced by the next statement, so every later lookup reads
        ' the BuilderSettings result instead.
        ds = ElleFen.SymbolScope.SplitMenu() 'Kayıtlar okundu güncel tablo elde edilmiş ve bir dataset döndürülmüş

        ' The input combines a looked-up value with the form's ActionSet value through two nested
        ' LineManager calls, then passes the result through Selection before BuilderSettings
        ' returns the DataSet.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(212422), ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Kayit_Formu))), ElleFen.NodeService.SplitMenu(2067))))

        ' The last three arguments each take one value out of ds: OptionsManager(ds) is narrowed
        ' by DirectoryContext and FileStream with one key, then by PartitionInvoker with a second
        ' key, and the result is converted by NetworkQueue or Selection. The StubList/DriveEditor
        ' argument built from DialogSettings recurs in the later calls.
        ElleFen.IconManager.SplitMenu(ElleFen.SelectionLoader.doo, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Kayit_Formu)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Kayit_Formu)))), ElleFen.SelectionLoader.firstCaption, ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Kayit_Formu)), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.QueueScope.SplitMenu(Kayit_Formu)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Kayit_Formu)))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(Kayit_Formu)), ElleFen.NodeService.SplitMenu(59797), ElleFen.NodeService.SplitMenu(60229), ElleFen.ToolboxSet.SplitMenu(ElleFen.OutlineStream.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(Kayit_Formu))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandStream.SplitMenu(Kayit_Formu)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Kayit_Formu))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68920))), ElleFen.IconSet.SplitMenu(68924)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68928))), ElleFen.IconSet.SplitMenu(68932)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68936))), ElleFen.IconSet.SplitMenu(68940)), ElleFen.NodeService.SplitMenu(8743))))

        ' Read only after IconManager has received doo; the same value then goes to both
        ' ReferenceScope and EditorDictionary, so those two calls refer to one id.
        kayit_id = ElleFen.PaneDesigner.SplitMenu(ElleFen.SelectionLoader.doo)
        ' After doo, kayit_id and one looked-up value, the arguments come in three groups of five.
        ' Each group is a NetworkQueue/MenuSite and ClientLayout pair from StubSettings, DriveSet
        ' or NodeList, followed by three AssemblyInfo values from other parts of the form.
        ElleFen.ReferenceScope.SplitMenu(ElleFen.SelectionLoader.doo, kayit_id, ElleFen.IconSet.SplitMenu(68944), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubSettings.SplitMenu(Kayit_Formu))), ElleFen.ClientLayout.SplitMenu(ElleFen.StubSettings.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionSettings.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileDictionary.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandInvoker.SplitMenu(Kayit_Formu)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DriveSet.SplitMenu(Kayit_Formu))), ElleFen.ClientLayout.SplitMenu(ElleFen.DriveSet.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DeviceTree.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.StoreSite.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DatabaseAttribute.SplitMenu(Kayit_Formu)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.NodeList.SplitMenu(Kayit_Formu))), ElleFen.ClientLayout.SplitMenu(ElleFen.NodeList.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ClientService.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.MemoryOptions.SplitMenu(Kayit_Formu)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ProcessEventArgs.SplitMenu(Kayit_Formu)))

        ' Uses the same ActionSet part of the form that helped build ds, here split into its
        ' NetworkQueue/MenuSite and ClientLayout forms.
        ElleFen.EditorDictionary.SplitMenu(ElleFen.SelectionLoader.doo, kayit_id, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Kayit_Formu)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Kayit_Formu)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(68948)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Kayit_Formu))), ElleFen.ClientLayout.SplitMenu(ElleFen.ActionSet.SplitMenu(Kayit_Formu)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Kayit_Formu))))
        ' From here on the calls use SelectionLoader.doj; the final flag follows the same CBool
        ' conversion rule as Aktif.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Kayit_Formu))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Kayit_Formu))), CBool(ElleFen.IconSet.SplitMenu(68952)))

        ' Mirrors the IconManager call on doj, using the same three-cell pattern from ds with
        ' different keys; 60229 is also passed to IconManager above, so both calls get that
        ' looked-up value.
        ElleFen.FunctionService.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Kayit_Formu)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Kayit_Formu)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(60229), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(Kayit_Formu)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Kayit_Formu))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68956))), ElleFen.IconSet.SplitMenu(68960)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68964))), ElleFen.IconSet.SplitMenu(68968)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68972))), ElleFen.IconSet.SplitMenu(68976)), ElleFen.NodeService.SplitMenu(8743))))
        ' Only the local variable changes; My.Forms.CEK_SENET_EKLE still refers to the form filled
        ' above.
        Kayit_Formu = ElleFen.DatabaseScopePartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Follows the same steps on the same default form as Kayit_Formu_Ac_ve_Doldur. IslemKaydet
    ''' gets a different first value, and the value shared by IconManager and the last call differs.
    ''' The final two calls go to AssistantQueue and ConditionResolver instead, so a change to the
    ''' shared order has to be made in both routines.
    ''' </summary>
    Sub Kayit_Formu_Genislet()
        Dim Cek_Senet_Card As CEK_SENET_EKLE = My.Forms.CEK_SENET_EKLE

        ' The keys differ from the first routine's, so these values can differ even though they
        ' fill the same IslemKaydet parameters.
        Dim kayit_bilgi_id As Integer = ElleFen.IconSet.SplitMenu(68980)
        Dim kayit_model As Integer = ElleFen.IconSet.SplitMenu(68984) '0 seçilirse List -1 Seçilirse Kartlar Açılır
        Dim kayit_oid As Long = ElleFen.IconSet.SplitMenu(68988)
        Dim ds As DataSet
        Dim kayit_id As Long

        ' The second argument matches the first routine's and the first argument is specific to
        ' this routine.
        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(212537), ElleFen.NodeService.SplitMenu(212403), kayit_bilgi_id, kayit_model, kayit_oid, ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Cek_Senet_Card)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Cek_Senet_Card)))))
        ds = ElleFen.SymbolScope.SplitMenu()
        ' As before, this replaces the DataSet from the line above; its inputs match the first
        ' routine's, so ds differs between the routines only through what the form holds.
        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(212422), ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Cek_Senet_Card))), ElleFen.NodeService.SplitMenu(2067))))

        ElleFen.IconManager.SplitMenu(ElleFen.SelectionLoader.doo, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Cek_Senet_Card)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Cek_Senet_Card)))), ElleFen.SelectionLoader.firstCaption, ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Cek_Senet_Card)), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.QueueScope.SplitMenu(Cek_Senet_Card)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Cek_Senet_Card)))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(Cek_Senet_Card)), ElleFen.NodeService.SplitMenu(59797), ElleFen.NodeService.SplitMenu(59816), ElleFen.ToolboxSet.SplitMenu(ElleFen.OutlineStream.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(Cek_Senet_Card))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandStream.SplitMenu(Cek_Senet_Card)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Cek_Senet_Card))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(68992))), ElleFen.IconSet.SplitMenu(68996)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(69000))), ElleFen.IconSet.SplitMenu(69004)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(69008))), ElleFen.IconSet.SplitMenu(69012)), ElleFen.NodeService.SplitMenu(8743))))

        kayit_id = ElleFen.PaneDesigner.SplitMenu(ElleFen.SelectionLoader.doo)
        ElleFen.ReferenceScope.SplitMenu(ElleFen.SelectionLoader.doo, kayit_id, ElleFen.IconSet.SplitMenu(69016), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubSettings.SplitMenu(Cek_Senet_Card))), ElleFen.ClientLayout.SplitMenu(ElleFen.StubSettings.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionSettings.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.TextFileDictionary.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandInvoker.SplitMenu(Cek_Senet_Card)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.DriveSet.SplitMenu(Cek_Senet_Card))), ElleFen.ClientLayout.SplitMenu(ElleFen.DriveSet.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DeviceTree.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.StoreSite.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.DatabaseAttribute.SplitMenu(Cek_Senet_Card)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.NodeList.SplitMenu(Cek_Senet_Card))), ElleFen.ClientLayout.SplitMenu(ElleFen.NodeList.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ClientService.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.MemoryOptions.SplitMenu(Cek_Senet_Card)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ProcessEventArgs.SplitMenu(Cek_Senet_Card)))

        ElleFen.EditorDictionary.SplitMenu(ElleFen.SelectionLoader.doo, kayit_id, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Cek_Senet_Card)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Cek_Senet_Card)))), ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(69020)), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Cek_Senet_Card))), ElleFen.ClientLayout.SplitMenu(ElleFen.ActionSet.SplitMenu(Cek_Senet_Card)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Cek_Senet_Card))))
        ' AssistantQueue takes the argument layout that ProjectDictionary takes in the first
        ' routine.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ActionSet.SplitMenu(Cek_Senet_Card))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Cek_Senet_Card))), CBool(ElleFen.IconSet.SplitMenu(69024)))

        ' ConditionResolver takes the layout that FunctionService takes in the first routine; its
        ' fourth argument repeats the value 59816 given to IconManager in this routine.
        ElleFen.ConditionResolver.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Cek_Senet_Card)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.FunctionStack.SplitMenu(Cek_Senet_Card)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(59816), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapContext.SplitMenu(Cek_Senet_Card)), ElleFen.RegistryQueue.SplitMenu(yardimci, ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Cek_Senet_Card))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(69028))), ElleFen.IconSet.SplitMenu(69032)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(69036))), ElleFen.IconSet.SplitMenu(69040)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(69044))), ElleFen.IconSet.SplitMenu(69048)), ElleFen.NodeService.SplitMenu(8743))))
        ' As in the first routine, only the local reference is reassigned.
        Cek_Senet_Card = ElleFen.DatabaseScopePartitionSettings.nextVersion
    End Sub


#End Region
End Class
End Namespace
