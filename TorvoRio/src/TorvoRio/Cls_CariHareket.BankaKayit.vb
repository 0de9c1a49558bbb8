' Runs one of three fixed sequences against the CARI_HAREKET_EKLE form taken from My.Forms. Each
' method first logs an operation through SelectionLoader.IslemKaydet, using values looked up by
' numeric key and values read from the form. It then runs one or two passes: build a DataSet from
' form data, pass a SelectionLoader field (doj for Class_SQL_Cari, dok for Class_SQL_Banka) to a
' call, read that field into a local, and hand the local, a composed StubList value and three
' values drawn from the DataSet to a closing call. ResolveMenu and AddPage do a Cari pass and then
' a Banka pass, while SplitMemory does two Cari passes. The nextVersion field is shared by every
' pass in the class instance.
Namespace TorvoRio
Partial Public Class Cls_CariHareket
    ''' <summary>
    ''' Created once per instance and given to RegistryQueue.SplitMenu in every pass of all three
    ''' methods. Any state it holds therefore carries from one pass to the next and across repeated
    ''' calls on the same object.
    ''' </summary>
    Private nextVersion As New Class1
    ''' <summary>
    ''' Does a Cari pass and then a Banka pass. The Cari pass uses AssistantQueue and
    ''' ConditionResolver with a DataSet built from the StubConverter value of the form. The Banka
    ''' pass uses StreamTable and ConnectionSite with a second DataSet built from the ConfigResolver
    ''' value.
    ''' </summary>
    Friend Sub ResolveMenu()
        ' My.Forms returns the default instance of the form, creating it if none exists yet, so
        ' every value read below comes from that shared form object.
        Dim SatisHareket As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' griduye, width, dockStyleId and method use keys that differ in each method, while durum
        ' uses the same key (208281) in all three. All five go unchanged into IslemKaydet.
        Dim griduye As String = ElleFen.NodeService.SplitMenu(203212)
        Dim durum As String = ElleFen.NodeService.SplitMenu(208281)
        Dim width As Integer = ElleFen.IconSet.SplitMenu(66376)
        Dim dockStyleId As Integer = ElleFen.IconSet.SplitMenu(66380)
        Dim method As Long = ElleFen.IconSet.SplitMenu(66384)
        Dim dtSource, dt As DataSet
        ' Suser and the last IslemKaydet argument are both derived from this date value, through
        ' OptionsLoader and TextFileTable respectively.
        Dim tarih As DateTime = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim Suser As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(tarih))
        ' The date is read from the form again rather than reused. The same expression is
        ' evaluated before each later use, so each step sees the form's value at that moment.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        ' The operation is logged before either pass runs. The method has no error handling, so an
        ' exception here stops it before any DataSet is built.
        Call ElleFen.SelectionLoader.IslemKaydet(griduye, durum, width, dockStyleId, method, Suser, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(tarih)))
        dtSource = ElleFen.SymbolScope.SplitMenu()
        ' Two nested LineManager calls form the input. The inner call takes a looked-up value and
        ' the form's StubConverter value (through MenuSite), and the outer call adds a second
        ' looked-up value. Selection and BuilderSettings then turn the result into the DataSet
        ' used by the Cari closing call.
        dtSource = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(2067))))
        ' SelectionLoader.doj is passed here and read into Kodu on the next line, so Kodu reflects
        ' whatever doj holds after this call. The last argument is True when the looked-up integer
        ' is nonzero. Key 8725 is also the label key of the first DataSet-derived value in the
        ' closing call below.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66388) <> 0)
        Dim Kodu As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        ' Sorgu is the first of the three values combined by StubList. The third comes from a
        ' different form value, read just below through DeploymentInvoker.
        Dim Sorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bValue As String = ElleFen.NodeService.SplitMenu(1259)
        ' Switches tarih to the DeploymentInvoker source only for the StubList argument. The Banka
        ' pass reads the SelectionSerializer value again before building dSorgu.
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        ' Closes the Cari pass. The arguments are Kodu, the StubList result,
        ' SelectionLoader.firstCaption, a looked-up value, form data from GroupDesigner, the
        ' shared nextVersion result and three values from dtSource. Each of the three goes through
        ' the same chain: OptionsManager on the DataSet, DirectoryContext and PartitionInvoker
        ' with looked-up integers, then PcitureQueue with a looked-up key. The first is wrapped by
        ' NetworkQueue, the other two by Selection.
        Call ElleFen.ConditionResolver.SplitMenu(Kodu, ElleFen.StubList.SplitMenu(Sorgu, bValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(59762), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66392))), ElleFen.IconSet.SplitMenu(66396)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66400))), ElleFen.IconSet.SplitMenu(66404)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66408))), ElleFen.IconSet.SplitMenu(66412)), ElleFen.NodeService.SplitMenu(8743))))
        dt = ElleFen.SymbolScope.SplitMenu()
        ' Second DataSet, for the Banka pass, built from the ConfigResolver value of the form.
        ' Unlike dtSource, the outer LineManager call receives an empty string literal instead of
        ' a looked-up value.
        dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(208453), ElleFen.MenuSite.SplitMenu(ElleFen.ConfigResolver.SplitMenu(SatisHareket))), "")))
        ' Same shape as the Cari step, but it uses SelectionLoader.dok and StreamTable, and dok is
        ' read into dKodu right after. Key 4257 is reused as the label key of the first dt-derived
        ' value in the closing call.
        ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ConfigResolver.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66416) <> 0)
        Dim dKodu As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim dSorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim dbValue As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        ' Closes the Banka pass with the same argument layout as the Cari closing call. It draws
        ' its three values from dt instead of dtSource and calls ConnectionSite.
        Call ElleFen.ConnectionSite.SplitMenu(dKodu, ElleFen.StubList.SplitMenu(dSorgu, dbValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(59762), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66420))), ElleFen.IconSet.SplitMenu(66424)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66428))), ElleFen.IconSet.SplitMenu(66432)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66436))), ElleFen.IconSet.SplitMenu(66440)), ElleFen.NodeService.SplitMenu(4328))))
        ' Only the local variable is reassigned. The form instance held by My.Forms is not changed
        ' by this line.
        SatisHareket = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Runs two Cari passes and no Banka pass. The first uses ProjectDictionary and FunctionService
    ''' with the StubConverter value of the form. The second rebuilds dtSource from the
    ''' OptionsHelper value and uses AssistantQueue and ConditionResolver, the pair ResolveMenu
    ''' uses. Here dKodu is a Class_SQL_Cari read from doj, not from dok.
    ''' </summary>
    Friend Sub SplitMemory()
        Dim SatisHareket As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        Dim griduye As String = ElleFen.NodeService.SplitMenu(208570)
        Dim durum As String = ElleFen.NodeService.SplitMenu(208281)
        Dim width As Integer = ElleFen.IconSet.SplitMenu(66444)
        Dim dockStyleId As Integer = ElleFen.IconSet.SplitMenu(66448)
        Dim method As Long = ElleFen.IconSet.SplitMenu(66452)
        Dim dtSource As DataSet
        Dim tarih As DateTime = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim Suser As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(tarih))
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Call ElleFen.SelectionLoader.IslemKaydet(griduye, durum, width, dockStyleId, method, Suser, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(tarih)))
        dtSource = ElleFen.SymbolScope.SplitMenu()
        dtSource = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(2067))))
        ' ProjectDictionary takes the place of AssistantQueue for the first pass, with the same
        ' argument layout. doj is read into Kodu immediately afterwards.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66456) <> 0)
        Dim Kodu As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim Sorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bValue As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        ' The looked-up key in the fourth position is 208629 here, while the second pass below
        ' uses 208656. The other two methods use one key for both of their closing calls.
        Call ElleFen.FunctionService.SplitMenu(Kodu, ElleFen.StubList.SplitMenu(Sorgu, bValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(208629), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66460))), ElleFen.IconSet.SplitMenu(66464)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66468))), ElleFen.IconSet.SplitMenu(66472)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66476))), ElleFen.IconSet.SplitMenu(66480)), ElleFen.NodeService.SplitMenu(8743))))
        ' dtSource is overwritten here, so the first pass must finish with it before this line.
        ' From this point on, every DataSet-derived value comes from the OptionsHelper-based data.
        dtSource = ElleFen.SymbolScope.SplitMenu()
        dtSource = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.MenuSite.SplitMenu(ElleFen.OptionsHelper.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(2067))))
        ' doj is reused for the second pass. If this call leaves doj pointing at the same object
        ' as before, Kodu and dKodu refer to the same object, each read right after its own call.
        ElleFen.AssistantQueue.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.OptionsHelper.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66484) <> 0)
        Dim dKodu As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim dSorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim dbValue As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        ' Closes the second Cari pass with ConditionResolver, drawing the three DataSet values
        ' from the rebuilt dtSource with the same label keys (8725, 8986, 8743) as the first pass.
        Call ElleFen.ConditionResolver.SplitMenu(dKodu, ElleFen.StubList.SplitMenu(dSorgu, dbValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(208656), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66488))), ElleFen.IconSet.SplitMenu(66492)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66496))), ElleFen.IconSet.SplitMenu(66500)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66504))), ElleFen.IconSet.SplitMenu(66508)), ElleFen.NodeService.SplitMenu(8743))))
        ' Replaces only the local reference, as at the end of the other two methods.
        SatisHareket = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Same Cari-then-Banka order as ResolveMenu, but the Cari pass uses ProjectDictionary and
    ''' FunctionService, and the Banka pass uses Registry and TemplateCollection. Both closing calls
    ''' use the looked-up key 60204 in the fourth argument position.
    ''' </summary>
    Friend Sub AddPage()
        Dim SatisHareket As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        Dim griduye As String = ElleFen.NodeService.SplitMenu(203165)
        Dim durum As String = ElleFen.NodeService.SplitMenu(208281)
        Dim width As Integer = ElleFen.IconSet.SplitMenu(66308)
        Dim dockStyleId As Integer = ElleFen.IconSet.SplitMenu(66312)
        Dim method As Long = ElleFen.IconSet.SplitMenu(66316)
        Dim dtSource, dt As DataSet
        Dim tarih As DateTime = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim Suser As String = ElleFen.FunctionInvoker.SplitMenu(ElleFen.OptionsLoader.SplitMenu(tarih))
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        ' Logs the operation before any DataSet is built, so a failure here leaves both passes
        ' unrun.
        Call ElleFen.SelectionLoader.IslemKaydet(griduye, durum, width, dockStyleId, method, Suser, ElleFen.FunctionInvoker.SplitMenu(ElleFen.TextFileTable.SplitMenu(tarih)))
        dtSource = ElleFen.SymbolScope.SplitMenu()
        dtSource = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(2067))))
        ' doj is passed here and read back into Kodu on the next line. The Boolean argument is
        ' True only when the looked-up integer is nonzero.
        ElleFen.ProjectDictionary.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.StubConverter.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(8725), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66320) <> 0)
        Dim Kodu As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim Sorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim bValue As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        Call ElleFen.FunctionService.SplitMenu(Kodu, ElleFen.StubList.SplitMenu(Sorgu, bValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(60204), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66324))), ElleFen.IconSet.SplitMenu(66328)), ElleFen.NodeService.SplitMenu(8725))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66332))), ElleFen.IconSet.SplitMenu(66336)), ElleFen.NodeService.SplitMenu(8986))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtSource), ElleFen.IconSet.SplitMenu(66340))), ElleFen.IconSet.SplitMenu(66344)), ElleFen.NodeService.SplitMenu(8743))))
        dt = ElleFen.SymbolScope.SplitMenu()
        ' Built from the ConfigResolver value, like the Banka DataSet in ResolveMenu, and likewise
        ' with an empty string literal as the outer LineManager argument.
        dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(208453), ElleFen.MenuSite.SplitMenu(ElleFen.ConfigResolver.SplitMenu(SatisHareket))), "")))
        ' Registry takes the place of StreamTable. dok is read into dKodu on the next line, and
        ' key 4257 again matches the label key of the first dt-derived value below.
        ElleFen.Registry.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ConfigResolver.SplitMenu(SatisHareket))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.IconSet.SplitMenu(66348) <> 0)
        Dim dKodu As Class_SQL_Banka = ElleFen.SelectionLoader.dok
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.SelectionSerializer.SplitMenu(SatisHareket))
        Dim dSorgu As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(tarih))
        Dim dbValue As String = ElleFen.NodeService.SplitMenu(1259)
        tarih = ElleFen.PageStack.SplitMenu(ElleFen.DeploymentInvoker.SplitMenu(SatisHareket))
        ' Closes the Banka pass through TemplateCollection, with label keys 4257, 4274 and 4328
        ' applied to values drawn from dt.
        Call ElleFen.TemplateCollection.SplitMenu(dKodu, ElleFen.StubList.SplitMenu(dSorgu, dbValue, ElleFen.EditorInfo.SplitMenu(tarih)), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(60204), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupDesigner.SplitMenu(SatisHareket)), ElleFen.RegistryQueue.SplitMenu(nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.BitmapLoader.SplitMenu(SatisHareket))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66352))), ElleFen.IconSet.SplitMenu(66356)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66360))), ElleFen.IconSet.SplitMenu(66364)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(66368))), ElleFen.IconSet.SplitMenu(66372)), ElleFen.NodeService.SplitMenu(4328))))
        ' Replaces only the local reference. The default form instance is unaffected.
        SatisHareket = ElleFen.OutlineSettingsPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
