Namespace TorvoRio
''' <summary>
''' Payment steps for the two ODEME_TIPI values, plus the viewer fill in GIDER_GORUNTULE. The only
''' instance state is clGenel. Everything else goes through shared ElleFen members and
''' SelectionLoader fields such as dpd, doi, dok and dop, so one call can change what the next one
''' sees.
''' </summary>
Public Class Cls_Giderler

    ''' <summary>
    ''' Passed as the first argument to every RegistryQueue and DirectoryStack call in all six
    ''' methods. Only the constructor assigns it, so every call made on one instance works with the
    ''' same Class1 object.
    ''' </summary>
    Private clGenel As Class1

    ''' <summary>
    ''' KASADAN_ODEME is 0 and BANKADAN_ODEME is 1 by declaration order. Every Select Case on this
    ''' enum matches KASADAN_ODEME by name and the second case through a converted value. Any other
    ''' value of e is skipped by those Select blocks.
    ''' </summary>
    Enum ODEME_TIPI
        KASADAN_ODEME
        ''' <summary>
        ''' No Select Case in the class names this member. Its branches are reached through a Case
        ''' whose value is an IconSet result converted with CType. Renaming this member therefore
        ''' leaves those Case tests unchanged. Reordering the members changes its value, but not the
        ''' numbers those tests compare against.
        ''' </summary>
        BANKADAN_ODEME
    End Enum
    ''' <summary>
    ''' The SplitMenu overloads differ only by parameter list: (e, m), (e, m, o As Long) and (e, m,
    ''' o As Decimal, x, y). This one fills GT from dt3 for both payment types. It then fills more
    ''' controls from dt2, keyed by m, in the branch that matches e.
    ''' </summary>
    Friend Sub SplitMenu(e As ODEME_TIPI, m As Long)
        ' Starts as an empty DataSet and is replaced only inside the Case branches, each time by a
        ' query that takes no key. Nothing reads it outside a branch, so for a value of e that
        ' matches no Case it stays as created here.
        Dim dt As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Replaced in each Case branch by a query keyed by m through DeviceResolver. The common
        ' setup before the Select works from dt3 alone, so m has no effect unless e matches one of
        ' the Cases.
        Dim dt2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' CByte throws OverflowException when the value falls outside 0 to 255.
        ElleFen.PartitionType.cak = CByte(ElleFen.IconSet.SplitMenu(12656))
        ' My.Forms returns the project's default instance of this form and creates it on first
        ' access or after it has been disposed. Every fill below, the ClearContext overloads and
        ' the final ActivityTable call all reach that same instance. That is how values set here
        ' are read back there.
        Dim GT As GIDERLER_HAREKET_EKLE = My.Forms.GIDERLER_HAREKET_EKLE
        ' The empty DataSet made here is replaced before anything reads it. Every DataSet in the
        ' class follows this pattern: it starts empty from SymbolScope and is loaded before it is
        ' read.
        Dim dt3 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Everything from here to the Select Case reads dt3 and runs for both payment types.
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(65245))

        ' dtr comes from dt3, so dt3 must be loaded before this. The EmulatorProvider call below
        ' pairs this row with another read from dt3.
        Dim dtr As DataRow = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(12660)))
        ' dtr is read only here, so the row lookup above and this call belong together.
        ' EmulatorProvider receives, in order, a second dt3 value passed through FileStream, the
        ' row itself, and an IconSet constant.
        ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(12664))), dtr, ElleFen.IconSet.SplitMenu(12668))
        ' A dt3 value reaches DomainInfo only after FileStream and then PartitionInvoker. This is
        ' the same chain each branch uses before PcitureQueue when it reads dt2.
        ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(12672))), ElleFen.IconSet.SplitMenu(12676)), ElleFen.NodeService.SplitMenu(35295), ElleFen.NodeService.SplitMenu(65362))
        ' Differs from the call above in the dt3 indexes it reads. Its last argument is a string
        ' literal where that call passes a NodeService entry.
        ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(12680))), ElleFen.IconSet.SplitMenu(12684)), ElleFen.NodeService.SplitMenu(65367), "")
        ' StubInvoker(GT) is bound here to part of dt3, the same way each branch later binds
        ' ResourceFactory or PartitionConverter to dt. Both ClearContext overloads later read
        ' MenuSite or ClientLayout of this control. What it holds when they run comes from this
        ' setup and from the PluginDictionary call in the branch.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(12688)))
        ' DomainSettings and PackageStack use the same two NodeService entries that the two
        ' DomainInfo calls above pass. Change them together, or StubInvoker(GT) will be set up
        ' against other columns than those calls touch.
        ElleFen.DomainSettings.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.NodeService.SplitMenu(65367))
        ElleFen.PackageStack.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.NodeService.SplitMenu(35295))
        ' Line gives StubInvoker(GT) an IconSet constant after its binding setup. GIDER_GORUNTULE
        ' uses the same helper to set LineInfo(GT), and the value written there is read back to
        ' choose a Case.
        ElleFen.Line.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.IconSet.SplitMenu(12692))
        ' The second argument is a shared field read at call time, not a constant. Every
        ' IslemKaydet call in the class passes the same field as its last argument, so whatever
        ' value it holds at that moment reaches both places.
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' Only the two Case branches act. For any other value of e, the common setup above still
        ' runs, but none of the branch setup or the final ActivityTable call does.
        Select Case e
            ' Because this Case names the member, it keeps following KASADAN_ODEME if the enum is
            ' reordered. The second Case keeps comparing against the same converted number.
            ' Whatever e holds, at most one branch runs.
            Case ODEME_TIPI.KASADAN_ODEME
                ' dt2 is keyed by m. The query differs between branches, but the column reads
                ' below are the same in both. The exception is the PluginDictionary target:
                ' ResourceFactory(GT) here, PartitionConverter(GT) in the other branch, each with
                ' its own column.
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(65386), ElleFen.DeviceResolver.SplitMenu(m)))
                ' Sets ReferenceOptions(GT) before NodeResolver reads OptionsTable of that same
                ' control further down. Moving this below that call changes what NodeResolver
                ' receives. The other branch keeps the same order.
                ElleFen.PartitionScope.SplitMenu(ElleFen.ReferenceOptions.SplitMenu(GT), ElleFen.NodeService.SplitMenu(65640))
                ' Each branch passes its own Booleans to five controls, and the two sets differ:
                ' StreamLoader here, PcitureOptions in the other branch. Change both lists
                ' together.
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.ActionSerializer.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12700)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12704)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.EmulatorCollection.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12708)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12712)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.StreamLoader.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12716)))
                ' This query takes no argument from m, so the data bound to ResourceFactory(GT) is
                ' the same whichever record m names. It replaces the empty DataSet made at the
                ' top. The other branch loads its own list with another NodeService entry and
                ' binds it to PartitionConverter(GT).
                dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(65683))
                ' In this branch ResourceFactory(GT) is the control bound to dt. The other branch
                ' binds PartitionConverter(GT) instead. The matching branches of both ClearContext
                ' overloads build their queries from MenuSite of these same controls, so the
                ' pairing must match in all three methods.
                ElleFen.ConnectionSet.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12720)))
                ' ResourceFactory(GT) is set up with two NodeService entries that appear again
                ' elsewhere. The first is among the columns read in the KASADAN_ODEME branches of
                ' the three-argument ClearContext, the Decimal SplitMenu and the two-argument
                ' ClearContext. The second is passed with doi in every DockingPaneList call.
                ' Change them together.
                ElleFen.DomainSettings.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), ElleFen.NodeService.SplitMenu(52233))
                ElleFen.PackageStack.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), ElleFen.NodeService.SplitMenu(26465))
                ElleFen.NodeResolver.SplitMenu(GT, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceOptions.SplitMenu(GT)))
                ' StubInvoker(GT), bound to dt3 above, gets a value here from dt2. Both branches
                ' read dt2 through the same NodeService entry for it, so only the query that
                ' filled dt2 decides what it holds.
                ElleFen.PluginDictionary.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12724))), ElleFen.IconSet.SplitMenu(12728)), ElleFen.NodeService.SplitMenu(65817))))
                ' ImageType(GT) and ReferenceTree(GT) are both filled from the same dt2 column
                ' through ServerInfo, so they start out equal. The ClearContext overloads read
                ' PageStack of both.
                ElleFen.DialogEditor.SplitMenu(ElleFen.ImageType.SplitMenu(GT), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12732))), ElleFen.IconSet.SplitMenu(12736)), ElleFen.NodeService.SplitMenu(65862))))
                ElleFen.DialogEditor.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12740))), ElleFen.IconSet.SplitMenu(12744)), ElleFen.NodeService.SplitMenu(65862))))
                ' This dt2 read uses the NodeService entry that the Long SplitMenu and the
                ' three-argument ClearContext read from their o-keyed query for the first
                ' DockingPaneList call on doi. The other branch pairs PartitionConverter(GT) with
                ' the entry those methods read for dok.
                ElleFen.PluginDictionary.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12748))), ElleFen.IconSet.SplitMenu(12752)), ElleFen.NodeService.SplitMenu(61190))))
                ' FileResolver(GT) is read back through AssemblyInfo by both ClearContext
                ' overloads. The value written here from dt2 therefore reaches their
                ' AssemblyHelper, PageList, TextFileLayout, TemplateAttribute, ConnectionSite and
                ' ComponentType calls.
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FileResolver.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12756))), ElleFen.IconSet.SplitMenu(12760)), ElleFen.NodeService.SplitMenu(65901))))
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PackageTable.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12764))), ElleFen.IconSet.SplitMenu(12768)), ElleFen.NodeService.SplitMenu(65946))))
                ' ViewLayout(GT) gets the dt2 value only after DirectoryStack formats it with
                ' clGenel and a FORMATLAMATIPI constant. Both ClearContext overloads read it back
                ' through AssemblyInfo and RegistryQueue(clGenel). A change to the formatting here
                ' changes what every one of those calls receives.
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12772))), ElleFen.IconSet.SplitMenu(12776)), ElleFen.NodeService.SplitMenu(65991))), CType(ElleFen.IconSet.SplitMenu(12780), Class1.FORMATLAMATIPI))))
                ' Reads PackageTable(GT), which the TreeNodeDesigner call above has just filled
                ' from dt2. This must stay after that call.
                ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.PackageTable.SplitMenu(GT))
                ' Set in the same position in both branches, just before ActivityTable runs. Any
                ' code that reads PartitionType.cal during that call sees this branch's value.
                ElleFen.PartitionType.cal = CType(ElleFen.IconSet.SplitMenu(12784), ElleFen.PartitionType.TemplateConverter)
                ' The form is taken from My.Forms again rather than from GT. Both name the same
                ' object unless the default instance was disposed while the branch ran. In that
                ' case My.Forms would supply a new instance without the values filled above.
                ElleFen.ActivityTable.SplitMenu(My.Forms.GIDERLER_HAREKET_EKLE)
            ' Select Case takes the first Case that matches. This branch runs only when e is not
            ' KASADAN_ODEME and equals the converted value.
            Case CType(ElleFen.IconSet.SplitMenu(12696), ODEME_TIPI)
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(66030), ElleFen.DeviceResolver.SplitMenu(m)))
                ElleFen.PartitionScope.SplitMenu(ElleFen.ReferenceOptions.SplitMenu(GT), ElleFen.NodeService.SplitMenu(66288))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.EmulatorCollection.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12788)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12792)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.ActionSerializer.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12796)))
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12800)))
                ' PcitureOptions(GT) takes the place of StreamLoader(GT) from the first branch.
                ' Neither branch sets the other's control, and GT is the shared default instance.
                ' After a call for the other payment type, that control keeps whatever value the
                ' previous call left.
                ElleFen.MenuItemConverter.SplitMenu(ElleFen.PcitureOptions.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(12804)))
                dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(66333))
                ElleFen.ConnectionSet.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12808)))
                ' Same pairing as ResourceFactory(GT) has in the first branch. The first entry is
                ' among the columns read in the PartitionConverter branches of the three-argument
                ' ClearContext, the Decimal SplitMenu and the two-argument ClearContext. The
                ' second is passed with dok in every StreamTable call. Keep them in step.
                ElleFen.DomainSettings.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), ElleFen.NodeService.SplitMenu(4328))
                ElleFen.PackageStack.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), ElleFen.NodeService.SplitMenu(4257))
                ElleFen.NodeResolver.SplitMenu(GT, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceOptions.SplitMenu(GT)))
                ElleFen.PluginDictionary.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12812))), ElleFen.IconSet.SplitMenu(12816)), ElleFen.NodeService.SplitMenu(65817))))
                ElleFen.DialogEditor.SplitMenu(ElleFen.ImageType.SplitMenu(GT), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12820))), ElleFen.IconSet.SplitMenu(12824)), ElleFen.NodeService.SplitMenu(65862))))
                ElleFen.DialogEditor.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT), ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12828))), ElleFen.IconSet.SplitMenu(12832)), ElleFen.NodeService.SplitMenu(65862))))
                ' This dt2 read uses the entry that the Long SplitMenu and the three-argument
                ' ClearContext read from their o-keyed query for the StreamTable call on dok.
                ElleFen.PluginDictionary.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12836))), ElleFen.IconSet.SplitMenu(12840)), ElleFen.NodeService.SplitMenu(61463))))
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FileResolver.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12844))), ElleFen.IconSet.SplitMenu(12848)), ElleFen.NodeService.SplitMenu(65901))))
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PackageTable.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12852))), ElleFen.IconSet.SplitMenu(12856)), ElleFen.NodeService.SplitMenu(65946))))
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(12860))), ElleFen.IconSet.SplitMenu(12864)), ElleFen.NodeService.SplitMenu(65991))), CType(ElleFen.IconSet.SplitMenu(12868), Class1.FORMATLAMATIPI))))
                ' SelectionLoader.firstPropStore is shared and is overwritten on each call of this
                ' overload that reaches a branch. After several calls it holds the value taken
                ' from the last record loaded into PackageTable(GT).
                ElleFen.SelectionLoader.firstPropStore = ElleFen.AssemblyInfo.SplitMenu(ElleFen.PackageTable.SplitMenu(GT))
                ElleFen.PartitionType.cal = CType(ElleFen.IconSet.SplitMenu(12872), ElleFen.PartitionType.TemplateConverter)
                ElleFen.ActivityTable.SplitMenu(My.Forms.GIDERLER_HAREKET_EKLE)
        End Select
        GT = ElleFen.SolutionTreePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Long overload. m feeds SelectionLoader.dpd and the final AddinTable call. o feeds the branch
    ''' query and the doi or dok calls. Swapping m and o changes which record each step uses. Both
    ''' branches end with the same AddinTable call on SelectionLoader.dop.
    ''' </summary>
    Friend Sub SplitMenu(e As ODEME_TIPI, m As Long, o As Long)
        ' Replaced in each branch by a query keyed by o. If e matches neither Case, it is never
        ' loaded or read.
        Dim dt As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' SelectionLoader.dpd is shared state computed from m. It must be set before the
        ' SelectionLoader call below, which takes it as an argument. The three-argument
        ' ClearContext starts with the same call and the same arguments.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(m, ElleFen.NodeService.SplitMenu(66475), ElleFen.NodeService.SplitMenu(66508))
        ' SelectionLoader.dpd has already been updated when e matches neither Case. A call with
        ' any other value still changes that shared field, even though no branch runs.
        Select Case e
            Case ODEME_TIPI.KASADAN_ODEME
                ' Records the operation with the number just stored in SelectionLoader.dpd. The
                ' two branches differ in the first, third and fourth arguments and share the
                ' second. The sixth argument is Nothing in every IslemKaydet call in the class.
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(66535), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(12880), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(12884), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                ' DeviceResolver(o) keys this query, and NodeLoader below receives the same
                ' conversion of o. In this branch, doi gets both the values read for record o and
                ' the key o itself.
                dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(66621), ElleFen.DeviceResolver.SplitMenu(o)))
                ' This branch acts on SelectionLoader.doi and the other on SelectionLoader.dok.
                ' The RegistryQueue call needs clGenel, so the constructor must have run first.
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12888))), ElleFen.IconSet.SplitMenu(12892)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12896))), ElleFen.IconSet.SplitMenu(12900)), ElleFen.NodeService.SplitMenu(61231)))), CBool(ElleFen.IconSet.SplitMenu(12904)))
                ' The NodeService entry passed here is the one the three-argument ClearContext
                ' reads from its o-keyed query and passes to AssemblyHelper. Both methods
                ' therefore handle doi through the same column.
                ElleFen.NodeLoader.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.DeviceResolver.SplitMenu(o), ElleFen.NodeService.SplitMenu(61268))
                ' m and the NodeService entry here are the first two arguments of the
                ' SonNumaraGetir call at the top, so dop is handled with the same key that
                ' produced SelectionLoader.dpd. PageList in the three-argument ClearContext opens
                ' with the same three arguments.
                ElleFen.AddinTable.SplitMenu(ElleFen.SelectionLoader.dop, m, ElleFen.NodeService.SplitMenu(66475))
            Case CType(ElleFen.IconSet.SplitMenu(12876), ODEME_TIPI)
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(66753), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(12908), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(12912), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(66830), ElleFen.DeviceResolver.SplitMenu(o)))
                ' Mirrors the DockingPaneList call in the first branch. It uses dok instead of
                ' doi, the entries that go with PartitionConverter(GT), and its own IconSet
                ' constants. The second dt value is still formatted through
                ' RegistryQueue(clGenel).
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12916))), ElleFen.IconSet.SplitMenu(12920)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12924))), ElleFen.IconSet.SplitMenu(12928)), ElleFen.NodeService.SplitMenu(61508)))), CBool(ElleFen.IconSet.SplitMenu(12932)))
                ' The NodeService entry here is the one that TextFileLayout, in the
                ' PartitionConverter branch of the three-argument ClearContext, reads from dt4 and
                ' passes again.
                ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(o), ElleFen.NodeService.SplitMenu(61559))
                ElleFen.AddinTable.SplitMenu(ElleFen.SelectionLoader.dop, m, ElleFen.NodeService.SplitMenu(66475))
        End Select
    End Sub
    ''' <summary>
    ''' Starts with the same SelectionLoader.dpd call as the Long overload of SplitMenu. The branch
    ''' queries then read values back from GT controls (StubInvoker, and ResourceFactory or
    ''' PartitionConverter), so the results depend on what GT holds at this point.
    ''' </summary>
    Friend Sub ClearContext(e As ODEME_TIPI, m As Long, o As Long)
        ' dt is used only in the KASADAN_ODEME branch and dt2 only in the other. dt3 and dt4 are
        ' loaded in both. Each starts empty and is replaced before it is read, so the ones a
        ' branch does not use stay empty.
        Dim dt As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dt2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dt3 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dt4 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Must stay before the Select, because the IslemKaydet call at the top of each branch
        ' passes SelectionLoader.dpd. As in the Long SplitMenu, the shared field changes even when
        ' e matches neither Case.
        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(m, ElleFen.NodeService.SplitMenu(66475), ElleFen.NodeService.SplitMenu(66508))
        Dim GT As GIDERLER_HAREKET_EKLE = My.Forms.GIDERLER_HAREKET_EKLE
        Select Case e
            Case ODEME_TIPI.KASADAN_ODEME
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(66966), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(12940), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(12944), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                ' dt4 here plays the part dt plays in the Long SplitMenu: it is keyed by o through
                ' DeviceResolver and read by the first DockingPaneList call and by AssemblyHelper.
                ' Its query uses a different NodeService entry from that overload's.
                dt4 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67051), ElleFen.DeviceResolver.SplitMenu(o)))
                ' Matches the first DockingPaneList call of the Long SplitMenu, with one
                ' difference. The fourth argument is the Selection value from dt4 as it stands,
                ' without going through RegistryQueue(clGenel).
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(12948))), ElleFen.IconSet.SplitMenu(12952)), ElleFen.NodeService.SplitMenu(61190))), ElleFen.NodeService.SplitMenu(26465), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(12956))), ElleFen.IconSet.SplitMenu(12960)), ElleFen.NodeService.SplitMenu(61231))), CBool(ElleFen.IconSet.SplitMenu(12964)))
                ' dt is keyed by a value read back from ResourceFactory(GT), not by m or o. It
                ' must be loaded before AssemblyHelper, which reads three of its columns alongside
                ' dt4.
                dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(67150), ElleFen.MenuSite.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT)))))
                ' Combines three sources: dt4 columns keyed by o, values read back from the GT
                ' controls that SplitMenu(e, m) filled (ImageType, ReferenceTree, FileResolver,
                ' ViewLayout), and three dt columns. The NodeService entry after
                ' SelectionLoader.firstCaption is also used by PageList below and by ComponentType
                ' in the KASADAN_ODEME branches of the other overloads. The PartitionConverter
                ' branches use a different entry in that place.
                ElleFen.AssemblyHelper.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(12968))), ElleFen.IconSet.SplitMenu(12972)), ElleFen.NodeService.SplitMenu(61268))), ElleFen.NodeService.SplitMenu(61268), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67267), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12976))), ElleFen.IconSet.SplitMenu(12980)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12984))), ElleFen.IconSet.SplitMenu(12988)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(12992))), ElleFen.IconSet.SplitMenu(12996)), ElleFen.NodeService.SplitMenu(52233))))
                ' This second DockingPaneList call on doi takes its key from MenuSite of
                ' ResourceFactory(GT) and its formatted value from ViewLayout(GT). The first call
                ' took both from dt4. The two-argument ClearContext makes the same call with a
                ' different IconSet constant.
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), CBool(ElleFen.IconSet.SplitMenu(13000)))
                ' dt3 is keyed by the value of StubInvoker(GT). PageList reads its columns
                ' together with m, so GT must already hold that value when this runs.
                dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(67294), ElleFen.MenuSite.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT)))))
                ' Passes the FileResolver and ViewLayout values in the opposite order to
                ' AssemblyHelper above. Its last three arguments read dt3 through the same
                ' NodeService entries that ComponentType reads from its m-keyed query in the
                ' Decimal SplitMenu and the two-argument ClearContext.
                ElleFen.PageList.SplitMenu(ElleFen.SelectionLoader.dop, m, ElleFen.NodeService.SplitMenu(66475), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67267), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13004))), ElleFen.IconSet.SplitMenu(13008)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13012))), ElleFen.IconSet.SplitMenu(13016)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13020))), ElleFen.IconSet.SplitMenu(13024)), ElleFen.NodeService.SplitMenu(65367))))
            Case CType(ElleFen.IconSet.SplitMenu(12936), ODEME_TIPI)
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(67428), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(13028), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(13032), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                dt4 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67515), ElleFen.DeviceResolver.SplitMenu(o)))
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(13036))), ElleFen.IconSet.SplitMenu(13040)), ElleFen.NodeService.SplitMenu(61463))), ElleFen.NodeService.SplitMenu(4257), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(13044))), ElleFen.IconSet.SplitMenu(13048)), ElleFen.NodeService.SplitMenu(61508))), CBool(ElleFen.IconSet.SplitMenu(13052)))
                ' Counterpart of dt in the first branch, keyed by MenuSite of
                ' PartitionConverter(GT). TextFileLayout reads three of its columns, so it has to
                ' be loaded before that call.
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(67618), ElleFen.MenuSite.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT)))))
                ' Stands where AssemblyHelper stands in the first branch, but acts on dok. Its
                ' second and third arguments use the NodeService entry of PaneInvoker in the Long
                ' SplitMenu. Two of its last three read dt2 through the entries set on
                ' PartitionConverter(GT) in SplitMenu(e, m).
                ElleFen.TextFileLayout.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt4), ElleFen.IconSet.SplitMenu(13056))), ElleFen.IconSet.SplitMenu(13060)), ElleFen.NodeService.SplitMenu(61559))), ElleFen.NodeService.SplitMenu(61559), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67733), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13064))), ElleFen.IconSet.SplitMenu(13068)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13072))), ElleFen.IconSet.SplitMenu(13076)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13080))), ElleFen.IconSet.SplitMenu(13084)), ElleFen.NodeService.SplitMenu(4328))))
                ' Mirrors the second DockingPaneList call of the first branch, with dok and
                ' PartitionConverter(GT) in place of doi and ResourceFactory(GT).
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), CBool(ElleFen.IconSet.SplitMenu(13088)))
                ' Built from a different NodeService entry than dt3 in the first branch. It is the
                ' entry the Decimal SplitMenu uses for its dt query, which there is keyed by m and
                ' here by StubInvoker(GT).
                dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(67762), ElleFen.MenuSite.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT)))))
                ' Same argument layout as PageList in the first branch. Only the NodeService entry
                ' after SelectionLoader.firstCaption and the dt3 query it reads differ.
                ElleFen.PageList.SplitMenu(ElleFen.SelectionLoader.dop, m, ElleFen.NodeService.SplitMenu(66475), ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67733), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13092))), ElleFen.IconSet.SplitMenu(13096)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13100))), ElleFen.IconSet.SplitMenu(13104)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13108))), ElleFen.IconSet.SplitMenu(13112)), ElleFen.NodeService.SplitMenu(65367))))
        End Select
        GT = ElleFen.SolutionTreePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Decimal overload. x is read only by the KASADAN_ODEME branch and y only by the other branch,
    ''' so callers must pass the one that matches e. The unused one keeps its default of -1. If the
    ''' matching one is left out, -1 goes into the dtk query and into the first call of the branch.
    ''' A Long or Integer third argument widens to Long before Decimal, so with three arguments it
    ''' resolves to the Long overload, not this one.
    ''' </summary>
    Friend Sub SplitMenu(e As ODEME_TIPI, m As Long, o As Decimal, Optional x As Long = -1, Optional y As Long = -1)
        ' Replaced on the next statement by a query keyed by m that both branches read. Unlike in
        ' the Long overload, o plays no part in choosing a record here; it only supplies the
        ' formatted amount.
        Dim dt As DataSet = ElleFen.SymbolScope.SplitMenu()
        dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(67762), ElleFen.DeviceResolver.SplitMenu(m)))
        ' When e matches neither Case, dt has still been queried, but nothing is recorded and no
        ' SelectionLoader field is touched.
        Select Case e
            Case ODEME_TIPI.KASADAN_ODEME
                ' Unlike the Long overload, this passes a fixed Long instead of
                ' SelectionLoader.dpd. This method never updates SelectionLoader.dpd, so whatever
                ' an earlier call left there stays.
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(67873), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(13120), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(13124), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(13128)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                ' dtk is declared inside the Case block, so each branch has its own variable. It
                ' is keyed by x here and by y in the other branch.
                Dim dtk As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' Has the same StubList shape and trailing NodeService entry as the GIDER_ID query
                ' at the start of GIDER_GORUNTULE, with a different leading entry. Two of the
                ' three dtk columns read below use the entries set on ResourceFactory(GT) in
                ' SplitMenu(e, m).
                dtk = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(67932), ElleFen.DeviceResolver.SplitMenu(x), ElleFen.NodeService.SplitMenu(2067)))
                ' o reaches the calls only after ConfigSet and clGenel's RegistryQueue. The same
                ' conversion is repeated for each call in this branch that takes the amount.
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, x, ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), CBool(ElleFen.IconSet.SplitMenu(13132)))
                ' Fills the same argument positions as TemplateAttribute in the two-argument
                ' ClearContext, but without the form. Both StubList parts come from BitmapEditor,
                ' the fourth and fifth arguments from dt, the amount from o and the key from dtk.
                ' Nothing in this overload reads GT, so it does not depend on what the form holds.
                ElleFen.TemplateAttribute.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.SelectionLoader.firstCaption, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13136))), ElleFen.IconSet.SplitMenu(13140)), ElleFen.NodeService.SplitMenu(65367))), ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13144))), ElleFen.IconSet.SplitMenu(13148)), ElleFen.NodeService.SplitMenu(65367)), ElleFen.NodeService.SplitMenu(68047))), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13152))), ElleFen.IconSet.SplitMenu(13156)), ElleFen.NodeService.SplitMenu(26465))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13160))), ElleFen.IconSet.SplitMenu(13164)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13168))), ElleFen.IconSet.SplitMenu(13172)), ElleFen.NodeService.SplitMenu(52233))))
                ' The only call in this branch that acts on SelectionLoader.dop. It reads one dtk
                ' column through LineManager with another NodeService entry, and its last three
                ' arguments come from dt, the m-keyed query.
                ElleFen.ComponentType.SplitMenu(ElleFen.SelectionLoader.dop, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67267), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13176))), ElleFen.IconSet.SplitMenu(13180)), ElleFen.NodeService.SplitMenu(52233)), ElleFen.NodeService.SplitMenu(68080))), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13184))), ElleFen.IconSet.SplitMenu(13188)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13192))), ElleFen.IconSet.SplitMenu(13196)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13200))), ElleFen.IconSet.SplitMenu(13204)), ElleFen.NodeService.SplitMenu(65367))))
            Case CType(ElleFen.IconSet.SplitMenu(13116), ODEME_TIPI)
                ' Uses the same first argument as the PartitionConverter branch of the
                ' two-argument ClearContext. Like that branch, it passes a fixed Long where the
                ' Long overload passes SelectionLoader.dpd.
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(68135), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(13208), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(13212), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(13216)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                Dim dtk As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' Its leading NodeService entry is also the one the two-argument ClearContext uses
                ' to build dt3 in its PartitionConverter branch. There the key is a value read
                ' from the form instead of y.
                dtk = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(4093), ElleFen.DeviceResolver.SplitMenu(y), ElleFen.NodeService.SplitMenu(2067)))
                ' y goes to StreamTable as it is, where the Long SplitMenu passes a value read
                ' from its o-keyed query. dtk and this call are the only uses of y.
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, y, ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), CBool(ElleFen.IconSet.SplitMenu(13220)))
                ' Counterpart of TemplateAttribute in the first branch, acting on dok. Its last
                ' three arguments read dtk through the entries that go with
                ' PartitionConverter(GT).
                ElleFen.ConnectionSite.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.SelectionLoader.firstCaption, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13224))), ElleFen.IconSet.SplitMenu(13228)), ElleFen.NodeService.SplitMenu(65367))), ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13232))), ElleFen.IconSet.SplitMenu(13236)), ElleFen.NodeService.SplitMenu(65367)), ElleFen.NodeService.SplitMenu(68047))), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13240))), ElleFen.IconSet.SplitMenu(13244)), ElleFen.NodeService.SplitMenu(4257))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13248))), ElleFen.IconSet.SplitMenu(13252)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13256))), ElleFen.IconSet.SplitMenu(13260)), ElleFen.NodeService.SplitMenu(4328))))
                ' Same layout as ComponentType in the first branch. It uses the
                ' PartitionConverter-side NodeService entry after SelectionLoader.firstCaption and
                ' reads a dtk column through that side's entry.
                ElleFen.ComponentType.SplitMenu(ElleFen.SelectionLoader.dop, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67733), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.ConfigSet.SplitMenu(o)), ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dtk), ElleFen.IconSet.SplitMenu(13264))), ElleFen.IconSet.SplitMenu(13268)), ElleFen.NodeService.SplitMenu(4328)), ElleFen.NodeService.SplitMenu(68080))), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13272))), ElleFen.IconSet.SplitMenu(13276)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13280))), ElleFen.IconSet.SplitMenu(13284)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13288))), ElleFen.IconSet.SplitMenu(13292)), ElleFen.NodeService.SplitMenu(65367))))
        End Select
    End Sub
    ''' <summary>
    ''' Two-argument overload. Only m keys a query directly (dpd). Each branch keys dt3 by a value
    ''' read from GT, so GT must already hold it.
    ''' </summary>
    Friend Sub ClearContext(e As ODEME_TIPI, m As Long)
        Dim GT As GIDERLER_HAREKET_EKLE = My.Forms.GIDERLER_HAREKET_EKLE
        ' This local dpd is a DataSet loaded from m. It is separate from SelectionLoader.dpd,
        ' which this overload never sets. The last call in each branch reads three of its columns.
        Dim dpd As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Loaded before the Select, so even a value of e that matches no Case runs this query.
        dpd = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(68196), ElleFen.DeviceResolver.SplitMenu(m)))
        Select Case e
            Case ODEME_TIPI.KASADAN_ODEME
                ' Same first argument and the same kind of fixed Long as the KASADAN_ODEME branch
                ' of the Decimal SplitMenu. The two methods differ in where their other values
                ' come from: the form here, queries keyed by m and x there.
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(67873), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(13300), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(13304), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(13308)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                Dim dt3 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The inner key is MenuSite of ResourceFactory(GT) here and of
                ' PartitionConverter(GT) in the other branch. These are the same controls each
                ' branch of the two-argument SplitMenu binds to dt.
                dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(59482), ElleFen.MenuSite.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(2067))))
                ElleFen.DockingPaneList.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(26465), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), CBool(ElleFen.IconSet.SplitMenu(13312)))
                ' Fills the same argument positions as TemplateAttribute in the Decimal SplitMenu,
                ' but from the form. StubInvoker, FileResolver, ViewLayout and ResourceFactory of
                ' GT stand where that overload uses dt, o and dtk. Only the last two arguments
                ' come from dt3.
                ElleFen.TemplateAttribute.SplitMenu(ElleFen.SelectionLoader.doi, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.ClientLayout.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ResourceFactory.SplitMenu(GT))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13316))), ElleFen.IconSet.SplitMenu(13320)), ElleFen.NodeService.SplitMenu(52214))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13324))), ElleFen.IconSet.SplitMenu(13328)), ElleFen.NodeService.SplitMenu(52233))))
                ' The middle StubList argument here is a NodeService entry that differs from the
                ' one every other StubList of this shape in the class uses, including
                ' TemplateAttribute just above. ComponentType in the other branch uses the same
                ' differing entry. The last three arguments come from the m-keyed dpd.
                ElleFen.ComponentType.SplitMenu(ElleFen.SelectionLoader.dop, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(68307), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67267), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13332))), ElleFen.IconSet.SplitMenu(13336)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13340))), ElleFen.IconSet.SplitMenu(13344)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13348))), ElleFen.IconSet.SplitMenu(13352)), ElleFen.NodeService.SplitMenu(65367))))
            Case CType(ElleFen.IconSet.SplitMenu(13296), ODEME_TIPI)
                ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(68135), ElleFen.NodeService.SplitMenu(66610), CType(ElleFen.IconSet.SplitMenu(13356), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(13360), ElleFen.SelectionLoader.ViewSerializer), CLng(ElleFen.IconSet.SplitMenu(13364)), Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                Dim dt3 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' Same shape as dt3 in the first branch. Its leading NodeService entry is the one
                ' the Decimal SplitMenu uses for dtk in its PartitionConverter branch.
                dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(4093), ElleFen.MenuSite.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(2067))))
                ' Mirrors the DockingPaneList call in the first branch, with dok and
                ' PartitionConverter(GT). It matches the second StreamTable call of the
                ' three-argument ClearContext apart from its IconSet constant.
                ElleFen.StreamTable.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT))), ElleFen.NodeService.SplitMenu(4257), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), CBool(ElleFen.IconSet.SplitMenu(13368)))
                ' Counterpart of TemplateAttribute in the first branch, acting on dok.
                ' PartitionConverter(GT) supplies the key, and the dt3 columns are read through
                ' the PartitionConverter-side entries.
                ElleFen.ConnectionSite.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(1259), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.ClientLayout.SplitMenu(ElleFen.StubInvoker.SplitMenu(GT)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.PartitionConverter.SplitMenu(GT))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13372))), ElleFen.IconSet.SplitMenu(13376)), ElleFen.NodeService.SplitMenu(4274))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13380))), ElleFen.IconSet.SplitMenu(13384)), ElleFen.NodeService.SplitMenu(4328))))
                ElleFen.ComponentType.SplitMenu(ElleFen.SelectionLoader.dop, ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ImageType.SplitMenu(GT)))), ElleFen.NodeService.SplitMenu(68307), ElleFen.EditorInfo.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.ReferenceTree.SplitMenu(GT)))), ElleFen.SelectionLoader.firstCaption, ElleFen.NodeService.SplitMenu(67733), ElleFen.RegistryQueue.SplitMenu(clGenel, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ViewLayout.SplitMenu(GT))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.FileResolver.SplitMenu(GT)), ElleFen.PackageManager.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13388))), ElleFen.IconSet.SplitMenu(13392)), ElleFen.NodeService.SplitMenu(35295))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13396))), ElleFen.IconSet.SplitMenu(13400)), ElleFen.NodeService.SplitMenu(67407))), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dpd), ElleFen.IconSet.SplitMenu(13404))), ElleFen.IconSet.SplitMenu(13408)), ElleFen.NodeService.SplitMenu(65367))))
        End Select
        GT = ElleFen.SolutionTreePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Loads the expense GIDER_ID into a GIDER_GOSTER form. FORMUAC decides whether the final
    ''' ActivityTable call runs. GIDERGECISBUTTON chooses which pair of Booleans two controls
    ''' receive.
    ''' </summary>
    Public Sub GIDER_GORUNTULE(GIDER_ID As Long, FORMUAC As Boolean, GIDERGECISBUTTON As Boolean)
        Dim dt As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' dt2 is loaded only inside Cases 0 to 3 of the date Select. For any other value of
        ' LineInfo(GT) it stays empty.
        Dim dt2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dt3 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' dt holds the record for GIDER_ID. It is read by the early-exit test, the check boxes,
        ' the text and date fills up to ActivityOptions(GT), and the assignments to wl and wk. dt2
        ' and dt3 are loaded later, as each block needs them.
        dt = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(68312), ElleFen.DeviceResolver.SplitMenu(GIDER_ID), ElleFen.NodeService.SplitMenu(2067)))

        ' When this check on the GIDER_ID query matches, a message box is shown and the method
        ' returns before GT is obtained. Nothing on the form is touched and the shared state set
        ' below stays as it was.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13412)))) = ElleFen.IconSet.SplitMenu(13416) Then
            ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(68425), CType(ElleFen.IconSet.SplitMenu(13420), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If
        Dim GT As GIDER_GOSTER = My.Forms.GIDER_GOSTER
        ' Stores GIDER_ID in shared state before any control is filled. It stays set after the
        ' method returns.
        ElleFen.PartitionType.nextVersion = GIDER_ID
        ' Text_Kodu is reached as a member of the form, while the other controls go through
        ' accessors that take GT. Its value comes from the dt column that is assigned to GT.wl
        ' further down, so the two start out equal.
        ElleFen.TreeNodeDesigner.SplitMenu(GT.Text_Kodu, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13424))), ElleFen.IconSet.SplitMenu(13428)), ElleFen.NodeService.SplitMenu(67407))))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.Solution.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13432))), ElleFen.IconSet.SplitMenu(13436)), ElleFen.NodeService.SplitMenu(65367))))
        ' CType to CheckState does not check the range, so a stored value outside 0 to 2 reaches
        ' the control unchanged.
        ElleFen.VectorResolver.SplitMenu(ElleFen.PcitureSettings.SplitMenu(GT), CType(ElleFen.PaneSettings.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13440))), ElleFen.IconSet.SplitMenu(13444)), ElleFen.NodeService.SplitMenu(68470)))), CheckState))
        ElleFen.VectorResolver.SplitMenu(ElleFen.DriveAttribute.SplitMenu(GT), CType(ElleFen.PaneSettings.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13448))), ElleFen.IconSet.SplitMenu(13452)), ElleFen.NodeService.SplitMenu(68489)))), CheckState))
        ' s is read once as a String and reused by every test in the If chain below, so dt is not
        ' read again for each comparison.
        Dim s As String = ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13456))), ElleFen.IconSet.SplitMenu(13460)), ElleFen.NodeService.SplitMenu(68512)))
        ' The comparisons run in order and the first one that returns 0 wins, so reordering them
        ' changes which value LineInfo(GT) gets. If none returns 0, LineInfo(GT) is not set here,
        ' and the Select Case further down works on its earlier value.
        If ElleFen.DomainStack.SplitMenu(s, ElleFen.NodeService.SplitMenu(68537), CBool(ElleFen.IconSet.SplitMenu(13464))) = 0 Then
            ' Each arm gives LineInfo(GT) its own IconSet constant through Line. The Select Case
            ' on ActivatorContext(LineInfo(GT)) further down reads this value back. These five
            ' constants therefore decide which of Cases 0 to 3, if any, fills a date control.
            ElleFen.Line.SplitMenu(ElleFen.LineInfo.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13484))
        ElseIf ElleFen.DomainStack.SplitMenu(s, ElleFen.NodeService.SplitMenu(68550), CBool(ElleFen.IconSet.SplitMenu(13468))) = 0 Then
            ElleFen.Line.SplitMenu(ElleFen.LineInfo.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13488))
        ElseIf ElleFen.DomainStack.SplitMenu(s, ElleFen.NodeService.SplitMenu(68567), CBool(ElleFen.IconSet.SplitMenu(13472))) = 0 Then
            ElleFen.Line.SplitMenu(ElleFen.LineInfo.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13492))
        ElseIf ElleFen.DomainStack.SplitMenu(s, ElleFen.NodeService.SplitMenu(68578), CBool(ElleFen.IconSet.SplitMenu(13476))) = 0 Then
            ElleFen.Line.SplitMenu(ElleFen.LineInfo.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13496))
        ElseIf ElleFen.DomainStack.SplitMenu(s, ElleFen.NodeService.SplitMenu(68591), CBool(ElleFen.IconSet.SplitMenu(13480))) = 0 Then
            ElleFen.Line.SplitMenu(ElleFen.LineInfo.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13500))
        End If
        ' Values of durum other than 0 and the constant in the second Case leave StoreManager(GT)
        ' as it was.
        Dim durum As Short = ElleFen.PaneSettings.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13504))), ElleFen.IconSet.SplitMenu(13508)), ElleFen.NodeService.SplitMenu(68602))))
        Select Case durum
            Case 0
                ' Both Cases write StoreManager(GT) through Line, each with its own IconSet
                ' constant. Line is the same helper the If chain above uses for LineInfo(GT).
                ElleFen.Line.SplitMenu(ElleFen.StoreManager.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13516))
            Case ElleFen.IconSet.SplitMenu(13512)
                ElleFen.Line.SplitMenu(ElleFen.StoreManager.SplitMenu(GT), ElleFen.IconSet.SplitMenu(13520))
        End Select
        ' Both calls read the same column of dt. This one passes it through a step that takes a
        ' DateFormat; the next one skips that step.
        ElleFen.DialogEditor.SplitMenu(ElleFen.ContextTable.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13524))), ElleFen.IconSet.SplitMenu(13528)), ElleFen.NodeService.SplitMenu(68623)))), CType(ElleFen.IconSet.SplitMenu(13532), DateFormat))))
        ElleFen.DialogEditor.SplitMenu(ElleFen.ContextAttribute.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13536))), ElleFen.IconSet.SplitMenu(13540)), ElleFen.NodeService.SplitMenu(68623)))))
        ' Each of these four controls is first set from its own current value. The Select Case
        ' below then fills only the one that matches LineInfo(GT). The Else branches repeat this
        ' same call, so a control that is not filled from dt2 keeps this value.
        ElleFen.DialogEditor.SplitMenu(ElleFen.BitmapCollection.SplitMenu(GT), ElleFen.BitmapCollection.SplitMenu(GT).Value)
        ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseTree.SplitMenu(GT), ElleFen.DatabaseTree.SplitMenu(GT).Value)
        ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseToken.SplitMenu(GT), ElleFen.DatabaseToken.SplitMenu(GT).Value)
        ElleFen.DialogEditor.SplitMenu(ElleFen.NodeTree.SplitMenu(GT), ElleFen.NodeTree.SplitMenu(GT).Value)
        ' wl and wk take the same dt columns that ImageLayout(GT) and Solution(GT) were filled
        ' from at the start, so they hold the values read then.
        GT.wl = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13544))), ElleFen.IconSet.SplitMenu(13548)), ElleFen.NodeService.SplitMenu(67407)))
        GT.wk = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13552))), ElleFen.IconSet.SplitMenu(13556)), ElleFen.NodeService.SplitMenu(65367)))
        ' Unlike the date controls above, this value goes through DirectoryStack with clGenel and
        ' a FORMATLAMATIPI constant before TreeNodeDesigner puts it into ActivityOptions(GT). This
        ' is the same path ViewLayout(GT) takes in SplitMenu(e, m).
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ActivityOptions.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt), ElleFen.IconSet.SplitMenu(13560))), ElleFen.IconSet.SplitMenu(13564)), ElleFen.NodeService.SplitMenu(68644))), CType(ElleFen.IconSet.SplitMenu(13568), Class1.FORMATLAMATIPI))))
        ' Branches on the value LineInfo(GT) received from the If chain on s. If none of those
        ' comparisons matched, this sees whatever LineInfo(GT) already held. Any value outside 0
        ' to 3 leaves all four date controls at the values set just above.
        Select Case ElleFen.ActivatorContext.SplitMenu(ElleFen.LineInfo.SplitMenu(GT))
            Case 0
                ' Cases 0 to 3 all run the same GIDER_ID query and differ only in the control they
                ' fill. When the check fails, the control is set from its own value again, as
                ' above.
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(68667), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
                ' The test has the same ClientType and IconSet form as the early-exit check at the
                ' top, but it runs on dt2. Its result only chooses whether BitmapCollection(GT) is
                ' filled from dt2 or set from its own value.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13572)))) = ElleFen.IconSet.SplitMenu(13576) Then
                    ' The value is a StubList of three parts: a BitmapEditor-derived part, a
                    ' NodeService entry, and the dt2 column formatted by ContextStack with a
                    ' DateFormat. The result is then passed through TextFileSet. Cases 1 to 3
                    ' build their value the same way from the same column.
                    ElleFen.DialogEditor.SplitMenu(ElleFen.BitmapCollection.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13580))), ElleFen.IconSet.SplitMenu(13584)), ElleFen.NodeService.SplitMenu(68784)))), CType(ElleFen.IconSet.SplitMenu(13588), DateFormat)))))
                Else
                    ElleFen.DialogEditor.SplitMenu(ElleFen.BitmapCollection.SplitMenu(GT), ElleFen.BitmapCollection.SplitMenu(GT).Value)
                End If
            ' Cases 1 to 3 also fill extra controls, either from dt2 or from a fixed NodeService
            ' text when the check fails. Case 0 has no such control.
            Case 1
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(68667), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13592)))) = ElleFen.IconSet.SplitMenu(13596) Then
                    ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseTree.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13600))), ElleFen.IconSet.SplitMenu(13604)), ElleFen.NodeService.SplitMenu(68784)))), CType(ElleFen.IconSet.SplitMenu(13608), DateFormat)))))
                    ' ResourceEventArgs(GT) here, IconCollection(GT) in Case 2 and
                    ' AssistantFactory(GT) in Case 3 all read the same dt2 column.
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ResourceEventArgs.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13612))), ElleFen.IconSet.SplitMenu(13616)), ElleFen.NodeService.SplitMenu(68805))))
                Else
                    ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseTree.SplitMenu(GT), ElleFen.DatabaseTree.SplitMenu(GT).Value)
                    ' The NodeService entry set here is the same in Cases 1 to 3, so every extra
                    ' control gets the same text when the dt2 test fails.
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ResourceEventArgs.SplitMenu(GT), ElleFen.NodeService.SplitMenu(68824))
                End If
            Case 2
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(68667), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13620)))) = ElleFen.IconSet.SplitMenu(13624) Then
                    ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseToken.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13628))), ElleFen.IconSet.SplitMenu(13632)), ElleFen.NodeService.SplitMenu(68784)))), CType(ElleFen.IconSet.SplitMenu(13636), DateFormat)))))
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.IconCollection.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13640))), ElleFen.IconSet.SplitMenu(13644)), ElleFen.NodeService.SplitMenu(68805))))
                Else
                    ElleFen.DialogEditor.SplitMenu(ElleFen.DatabaseToken.SplitMenu(GT), ElleFen.DatabaseToken.SplitMenu(GT).Value)
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.IconCollection.SplitMenu(GT), ElleFen.NodeService.SplitMenu(68824))
                End If
            Case 3
                dt2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(68667), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13648)))) = ElleFen.IconSet.SplitMenu(13652) Then
                    ElleFen.DialogEditor.SplitMenu(ElleFen.NodeTree.SplitMenu(GT), ElleFen.TextFileSet.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu())), ElleFen.NodeService.SplitMenu(1259), ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13656))), ElleFen.IconSet.SplitMenu(13660)), ElleFen.NodeService.SplitMenu(68784)))), CType(ElleFen.IconSet.SplitMenu(13664), DateFormat)))))
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AssistantFactory.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13668))), ElleFen.IconSet.SplitMenu(13672)), ElleFen.NodeService.SplitMenu(68805))))
                    ' Only Case 3 fills DeviceLayout(GT), from a second dt2 column. In the other
                    ' cases it keeps its earlier value, since GT is the shared default instance.
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceLayout.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt2), ElleFen.IconSet.SplitMenu(13676))), ElleFen.IconSet.SplitMenu(13680)), ElleFen.NodeService.SplitMenu(68827))))
                Else
                    ElleFen.DialogEditor.SplitMenu(ElleFen.NodeTree.SplitMenu(GT), ElleFen.NodeTree.SplitMenu(GT).Value)
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AssistantFactory.SplitMenu(GT), ElleFen.NodeService.SplitMenu(68824))
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceLayout.SplitMenu(GT), ElleFen.NodeService.SplitMenu(68824))
                End If
        End Select
        ' dt3 is reused for four separate GIDER_ID queries. Each block below reads only the query
        ' loaded just before it.
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(68844), ElleFen.DeviceResolver.SplitMenu(GIDER_ID), ElleFen.NodeService.SplitMenu(69148)))
        ' When the check matches, ActivatorStack(GT) gets a fixed NodeService text and
        ' MenuItemSet(GT) a formatted constant. Otherwise both come from dt3. The DriveSerializer
        ' and MemoryLoader blocks below follow the same pattern with the same fixed text.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13684)))) = ElleFen.IconSet.SplitMenu(13688) Then
            ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorStack.SplitMenu(GT), ElleFen.NodeService.SplitMenu(50156))
            ' MenuItemSet(GT) gets a constant that goes through FunctionInvoker and is then
            ' formatted by DirectoryStack with clGenel. This follows the Else branch's path, with
            ' a fixed input in place of a dt3 column.
            ElleFen.PartitionScope.SplitMenu(ElleFen.MenuItemSet.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(13692)), CType(ElleFen.IconSet.SplitMenu(13696), Class1.FORMATLAMATIPI))))
        Else
            ' The dt3 column goes through ResourceResolver and TextFileSet before ContextStack
            ' applies the DateFormat. The DriveSerializer and MemoryLoader blocks read the same
            ' NodeService entry through ServerInfo instead.
            ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorStack.SplitMenu(GT), ElleFen.ContextStack.SplitMenu(ElleFen.TextFileSet.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13700))), ElleFen.IconSet.SplitMenu(13704)), ElleFen.NodeService.SplitMenu(65862)))), CType(ElleFen.IconSet.SplitMenu(13708), DateFormat)))
            ' Reads through the same NodeService entry that ViewLayout(GT) uses in SplitMenu(e,
            ' m). Here the cell passes through ResourceResolver rather than Selection before
            ' DirectoryStack formats it.
            ElleFen.PartitionScope.SplitMenu(ElleFen.MenuItemSet.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13712))), ElleFen.IconSet.SplitMenu(13716)), ElleFen.NodeService.SplitMenu(65991))), CType(ElleFen.IconSet.SplitMenu(13720), Class1.FORMATLAMATIPI))))
        End If
        dt3 = ElleFen.SymbolScope.SplitMenu()
        ' Unlike the other dt3 queries, this one and the next use PageInvoker with GIDER_ID and
        ' have no trailing NodeService entry.
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(69215), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
        ' This test reads its cell through ClientScope with an IconSet index instead of
        ' PcitureQueue, and compares it against a string literal with DomainStack.
        ' ControlLoader(GT) is filled from that cell only when the result differs from the IconSet
        ' constant; otherwise it gets a formatted constant.
        If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13724))), ElleFen.IconSet.SplitMenu(13728)), ElleFen.IconSet.SplitMenu(13732))), "", CBool(ElleFen.IconSet.SplitMenu(13736))) <> ElleFen.IconSet.SplitMenu(13740) Then
            ElleFen.PartitionScope.SplitMenu(ElleFen.ControlLoader.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13744))), ElleFen.IconSet.SplitMenu(13748)), ElleFen.IconSet.SplitMenu(13752))), CType(ElleFen.IconSet.SplitMenu(13756), Class1.FORMATLAMATIPI))))
        Else
            ElleFen.PartitionScope.SplitMenu(ElleFen.ControlLoader.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(13760)), CType(ElleFen.IconSet.SplitMenu(13764), Class1.FORMATLAMATIPI))))
        End If
        dt3 = ElleFen.SymbolScope.SplitMenu()
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(69411), ElleFen.DeviceResolver.SplitMenu(GIDER_ID)))
        ' This block has no test: DeviceFactory(GT) is set from the ClientScope cell on every call
        ' that gets this far.
        ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceFactory.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13768))), ElleFen.IconSet.SplitMenu(13772)), ElleFen.IconSet.SplitMenu(13776))))
        dt3 = ElleFen.SymbolScope.SplitMenu()
        ' Same query as the next block, differing only in the third argument. Each block fills its
        ' own pair of controls.
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(69575), ElleFen.DeviceResolver.SplitMenu(GIDER_ID), ElleFen.NodeService.SplitMenu(69851)))
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13780)))) = ElleFen.IconSet.SplitMenu(13784) Then
            ElleFen.PartitionScope.SplitMenu(ElleFen.DriveSerializer.SplitMenu(GT), ElleFen.NodeService.SplitMenu(50156))
            ElleFen.PartitionScope.SplitMenu(ElleFen.BitmapQueue.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(13788)), CType(ElleFen.IconSet.SplitMenu(13792), Class1.FORMATLAMATIPI))))
        Else
            ElleFen.PartitionScope.SplitMenu(ElleFen.DriveSerializer.SplitMenu(GT), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13796))), ElleFen.IconSet.SplitMenu(13800)), ElleFen.NodeService.SplitMenu(65862))), CType(ElleFen.IconSet.SplitMenu(13804), DateFormat)))
            ElleFen.PartitionScope.SplitMenu(ElleFen.BitmapQueue.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13808))), ElleFen.IconSet.SplitMenu(13812)), ElleFen.NodeService.SplitMenu(65991))), CType(ElleFen.IconSet.SplitMenu(13816), Class1.FORMATLAMATIPI))))
        End If
        dt3 = ElleFen.SymbolScope.SplitMenu()
        dt3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(69575), ElleFen.DeviceResolver.SplitMenu(GIDER_ID), ElleFen.NodeService.SplitMenu(69918)))
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13820)))) = ElleFen.IconSet.SplitMenu(13824) Then
            ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryLoader.SplitMenu(GT), ElleFen.NodeService.SplitMenu(50156))
            ElleFen.PartitionScope.SplitMenu(ElleFen.ActivityFactory.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(13828)), CType(ElleFen.IconSet.SplitMenu(13832), Class1.FORMATLAMATIPI))))
        Else
            ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryLoader.SplitMenu(GT), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13836))), ElleFen.IconSet.SplitMenu(13840)), ElleFen.NodeService.SplitMenu(65862))), CType(ElleFen.IconSet.SplitMenu(13844), DateFormat)))
            ElleFen.PartitionScope.SplitMenu(ElleFen.ActivityFactory.SplitMenu(GT), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(clGenel, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dt3), ElleFen.IconSet.SplitMenu(13848))), ElleFen.IconSet.SplitMenu(13852)), ElleFen.NodeService.SplitMenu(65991))), CType(ElleFen.IconSet.SplitMenu(13856), Class1.FORMATLAMATIPI))))
        End If

        ' Both branches set both controls, so neither keeps a value from an earlier load of the
        ' form.
        If GIDERGECISBUTTON = True Then
            ' All four Booleans come from IconSet constants. For each value of GIDERGECISBUTTON,
            ' the state each control gets is fixed by those constants, not by the record.
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.EditorAttribute.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(13860)))
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.TemplateLayout.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(13864)))
        Else
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.EditorAttribute.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(13868)))
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.TemplateLayout.SplitMenu(GT), CBool(ElleFen.IconSet.SplitMenu(13872)))
        End If

        ' When FORMUAC is False the form is still filled, but the ActivityTable call is skipped.
        If FORMUAC = True Then
            ' Passes the default instance from My.Forms, which is the form GT refers to, so
            ' ActivityTable works with the controls filled above.
            ElleFen.ActivityTable.SplitMenu(My.Forms.GIDER_GOSTER)
        End If
        GT = ElleFen.ConditionAttributePartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' clGenel is created only here. Every call that hands it to a formatting helper depends on
    ''' this having run.
    ''' </summary>
    Sub New()
        clGenel = New Class1
    End Sub
End Class

End Namespace
