Namespace TorvoRio
Partial Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        ' Builds the whole window in one pass. First come twenty-nine calls that each pass the
        ' form together with a value from a factory member. Then children are placed under three
        ' containers, and each member gets its settings in a group of its own. After that the form
        ' gets its own size, border and start position, and a closing group revisits the three
        ' containers and the form. Because the method carries DebuggerStepThrough, Step Into in
        ' the debugger runs through it without stopping on each statement. The value kept in
        ' nextVersion is read only once, by the RegistryInvokerConditionTable call at the end of
        ' the next block, so this assignment has to stay ahead of that call.
        nextVersion = ElleFen.ControlSet.SplitMenu()
        ' One ComponentResourceManager is built here and shared. Only the six ComponentToken calls
        ' further down read from it, so it must exist before the first of them. Those are the only
        ' settings in this method drawn from the form's resource file instead of from stored
        ' values.
        Dim toolStripManager As System.ComponentModel.ComponentResourceManager = ElleFen.TextFileCollection.SplitMenu(ElleFen.StoreInfo.SplitMenu(ElleFen.NodeDictionaryPartitionSettings.SplitMenu()))
        ' Several factories serve more than one call in this block. ProjectStack serves eight,
        ' TextFileFactory six, MethodFactory four and Queue three. BookmarkAttribute, DiskOptions
        ' and PluginSetConditionTable serve two each. Calls that share a factory get their value
        ' from the same member, so a change to one factory reaches every call listed against it.
        ElleFen.DockingPaneResolverConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ElleFen.ProjectFactoryConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.PackageOptionsConditionTable.SplitMenu(Me, ElleFen.BookmarkAttribute.SplitMenu())
        ElleFen.ClientInvokerConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.DeviceInvokerConditionTable.SplitMenu(Me, ElleFen.DiskOptions.SplitMenu())
        ElleFen.QueueListConditionTable.SplitMenu(Me, ElleFen.DiskOptions.SplitMenu())
        ElleFen.ReferenceInvokerConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.OutlineEditorConditionTable.SplitMenu(Me, ElleFen.MethodQueueConditionTable.SplitMenu())
        ElleFen.DriveTypeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ConfigInvokerConditionTable.SplitMenu(Me, ElleFen.BookmarkAttribute.SplitMenu())
        ElleFen.PackageInvokerConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ActionDesignerConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ElleFen.SelectionTableConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.FunctionHelperConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.ViewTokenConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.BuilderEditorConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.ConnectionTypeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.FormEventArgsConditionTable.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ElleFen.FunctionSerializerConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ContextEventArgsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ControlResolverConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ReferenceSetConditionTable.SplitMenu(Me, ElleFen.PluginSetConditionTable.SplitMenu())
        ElleFen.RegistryListConditionTable.SplitMenu(Me, ElleFen.PluginSetConditionTable.SplitMenu())
        ElleFen.TreeNodeLoaderConditionTable.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ElleFen.DialogStreamConditionTable.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ElleFen.AddinSetConditionTable.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ElleFen.ServerEditorConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ElleFen.DriveOptionsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ' This is the only call in the block whose factory takes an argument, and the only reader
        ' of nextVersion.
        ElleFen.RegistryInvokerConditionTable.SplitMenu(Me, ElleFen.BookmarkLoader.SplitMenu(nextVersion))
        ' The three containers, and then the form, pass through StreamStack here, before any child
        ' is placed. The closing group at the bottom visits the same three containers and the form
        ' with DatabaseScope, in the same order. A container added to this window should go into
        ' both groups so the two stay paired.
        ElleFen.StreamStack.ClearContext(ElleFen.PageManagerConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.PluginScopeConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.AspectOptionsConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.SplitMenu(Me)
        ' Ten members are placed under PageManagerConditionTable, in this order. Each line repeats
        ' the same container lookup, so moving a member to another container changes only the
        ' second argument on its line.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.FileScopeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.MenuItemManager.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.MenuItemTableConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.MenuOptionsConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.GroupListConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.ContextInvoker.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.FileQueueConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.TextFileManager.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me)), ElleFen.TreeNodeSetConditionTable.SplitMenu(Me))
        ' PageManagerConditionTable gets its own settings only after its ten children are placed.
        ' CType does not range-check an Integer converted to DockStyle, so a stored number that is
        ' not a DockStyle member (None 0, Top 1, Bottom 2, Left 3, Right 4, Fill 5) is passed on
        ' rather than rejected here.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(111920), System.Windows.Forms.DockStyle))
        ' Point values are built from two stored integers in x, y order, and Size values from
        ' width, height. The same pattern repeats for every member below.
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(111924), ElleFen.IconSet.SplitMenu(111928)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317961))
        ElleFen.FileConverter.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(111932), ElleFen.IconSet.SplitMenu(111936)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PageManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(111940))
        ' FileScopeConditionTable opens the first of seven members that receive the same run of
        ' settings, ending with a PartitionScope key and a ContentAlignment. The other six are
        ' FileQueue, TreeNodeSet, Domain, WindowScope, ProcessStack and PathDictionary
        ' ConditionTable. Keeping their sequences parallel keeps any real difference between them
        ' easy to see.
        ElleFen.MethodHelper.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(111944)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(111948), ElleFen.IconSet.SplitMenu(111952), ElleFen.IconSet.SplitMenu(111956)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(111960), ElleFen.IconSet.SplitMenu(111964)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(329934))
        ElleFen.FileConverter.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(111968), ElleFen.IconSet.SplitMenu(111972)))
        ElleFen.DeviceService.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(111976))
        ElleFen.PartitionScope.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79224))
        ' The defined ContentAlignment members are 1, 2, 4, 16, 32, 64, 256, 512 and 1024, one bit
        ' each. CType does not check the conversion, so zero or a combined number passes through
        ' unchanged.
        ElleFen.ContextCollection.SplitMenu(ElleFen.FileScopeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(111980), System.Drawing.ContentAlignment))
        ' MenuItemManager, TextFileManager and ContextInvoker get parallel settings. Each opens
        ' with two three-part OptionsDesigner values around the shared MethodHelper call.
        ' ContextInvoker also takes a DCF_TEXT.TIP value and a HorizontalAlignment, and the other
        ' two take a Boolean and an integer through ConnectionManager and Connection instead.
        ElleFen.VectorContext.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(111984), ElleFen.IconSet.SplitMenu(111988), ElleFen.IconSet.SplitMenu(111992)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(111996)))
        ElleFen.DriveDictionary.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112000), ElleFen.IconSet.SplitMenu(112004), ElleFen.IconSet.SplitMenu(112008)))
        ' CBool turns any nonzero stored value into True, and only zero into False. Every Boolean
        ' setting in this method follows that rule.
        ElleFen.ConnectionManager.ClearContext(ElleFen.MenuItemManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112012)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112016), ElleFen.IconSet.SplitMenu(112020)))
        ElleFen.Connection.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112024))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(329949))
        ElleFen.FileConverter.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112028), ElleFen.IconSet.SplitMenu(112032)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112036))
        ' ControlScope always takes AspectDictionaryConditionTable first, the member second and a
        ' key third. Seventeen members get such a call: every member with the button-style, list,
        ' date and text-style groups. The seven ContentAlignment-ending members and the three
        ' containers get none. AspectDictionaryConditionTable receives its own four settings only
        ' near the end, after all of these calls.
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.MenuItemManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(329974))
        ' MenuItemTableConditionTable and GroupListConditionTable share one settings sequence. It
        ' includes a FlatStyle, a value read through toolStripManager, a FormList
        ' ContentAlignment, a StubTree key and a DockingPaneConverter ContentAlignment.
        ' StoreHelper, FormSite, AddinContext and ClientSite further down follow the same
        ' sequence, except that they have no FormList or StubTree call and add LineInvoker and
        ' MenuItemConverter Booleans.
        ElleFen.GroupStack.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112040), ElleFen.IconSet.SplitMenu(112044), ElleFen.IconSet.SplitMenu(112048)))
        ' The second argument comes from a parameterless factory rather than from stored values,
        ' so every member that gets an ImageQueue call receives a value from the same source.
        ElleFen.ImageQueue.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ' ToolboxList and RegistryType act on what PaneOptions returns for the member, not on the
        ' member itself. Their three-part values therefore belong to that returned object.
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112052), ElleFen.IconSet.SplitMenu(112056), ElleFen.IconSet.SplitMenu(112060)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112064), ElleFen.IconSet.SplitMenu(112068), ElleFen.IconSet.SplitMenu(112072)))
        ' FlatStyle defines Flat 0, Popup 1, Standard 2 and System 3. Any other stored number is
        ' passed through unchecked.
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112076), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112080)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112084), ElleFen.IconSet.SplitMenu(112088), ElleFen.IconSet.SplitMenu(112092)))
        ' The argument comes from the shared ComponentResourceManager under a per-member key.
        ' Replacing that resource entry changes this setting without touching this method.
        ElleFen.ComponentToken.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(313937))))
        ElleFen.FormList.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112096), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112100), ElleFen.IconSet.SplitMenu(112104)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313976))
        ElleFen.FileConverter.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112108), ElleFen.IconSet.SplitMenu(112112)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112116))
        ' StubTree sets a key only for MenuItemTable, OutlineEventArgs, MenuOptions and GroupList.
        ' The other button-style members use LineInvoker and MenuItemConverter Booleans in this
        ' position instead.
        ElleFen.StubTree.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314003))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112120), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.MenuItemTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314016))
        ElleFen.FunctionManager.SplitMenu(ElleFen.MenuItemTableConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112124)))
        ' OutlineEventArgsConditionTable and MenuOptionsConditionTable share a sequence. It opens
        ' with a FormToken Boolean and has no FlatStyle or resource read. Otherwise it matches the
        ' button-style groups, including a StubTree key and an ActionQueueConditionTable
        ' ContentAlignment.
        ElleFen.FormToken.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112128)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.MethodHelper.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112132)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112136), ElleFen.IconSet.SplitMenu(112140), ElleFen.IconSet.SplitMenu(112144)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112148), ElleFen.IconSet.SplitMenu(112152)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330160))
        ElleFen.FileConverter.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112156), ElleFen.IconSet.SplitMenu(112160)))
        ElleFen.DeviceService.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112164))
        ElleFen.StubTree.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330187))
        ElleFen.ActionQueueConditionTable.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112168), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330258))
        ElleFen.FunctionManager.SplitMenu(ElleFen.OutlineEventArgsConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112172)))
        ElleFen.FormToken.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112176)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.MethodHelper.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112180)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112184), ElleFen.IconSet.SplitMenu(112188), ElleFen.IconSet.SplitMenu(112192)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112196), ElleFen.IconSet.SplitMenu(112200)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330438))
        ElleFen.FileConverter.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112204), ElleFen.IconSet.SplitMenu(112208)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112212))
        ElleFen.StubTree.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330469))
        ElleFen.ActionQueueConditionTable.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112216), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.MenuOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330496))
        ElleFen.FunctionManager.SplitMenu(ElleFen.MenuOptionsConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112220)))
        ElleFen.GroupStack.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112224), ElleFen.IconSet.SplitMenu(112228), ElleFen.IconSet.SplitMenu(112232)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112236), ElleFen.IconSet.SplitMenu(112240), ElleFen.IconSet.SplitMenu(112244)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112248), ElleFen.IconSet.SplitMenu(112252), ElleFen.IconSet.SplitMenu(112256)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112260), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112264)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112268), ElleFen.IconSet.SplitMenu(112272), ElleFen.IconSet.SplitMenu(112276)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(317026))))
        ElleFen.FormList.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112280), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112284), ElleFen.IconSet.SplitMenu(112288)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317065))
        ElleFen.FileConverter.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112292), ElleFen.IconSet.SplitMenu(112296)))
        ElleFen.DeviceService.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112300))
        ElleFen.StubTree.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317092))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112304), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.GroupListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330611))
        ElleFen.FunctionManager.SplitMenu(ElleFen.GroupListConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112308)))
        ' ContextInvoker's group differs from MenuItemManager's and TextFileManager's. It gets a
        ' DCF_TEXT.TIP value, a Boolean through FunctionConverter, a TreeNodeDesigner key and a
        ' HorizontalAlignment.
        ElleFen.VectorContext.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112312), ElleFen.IconSet.SplitMenu(112316), ElleFen.IconSet.SplitMenu(112320)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112324)))
        ElleFen.DriveDictionary.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112328), ElleFen.IconSet.SplitMenu(112332), ElleFen.IconSet.SplitMenu(112336)))
        ' DCF_TEXT.TIP is the project's own type. The stored number is converted to it without a
        ' check, so the number must match a value that type defines.
        ElleFen.ToolbarQueueConditionTable.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112340), DCF_TEXT.TIP))
        ElleFen.FunctionConverter.ClearContext(ElleFen.ContextInvoker.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112344)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112348), ElleFen.IconSet.SplitMenu(112352)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330741))
        ElleFen.FileConverter.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112356), ElleFen.IconSet.SplitMenu(112360)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112364))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317810))
        ' HorizontalAlignment defines Left 0, Right 1 and Center 2.
        ElleFen.QueueFactory.ClearContext(ElleFen.ContextInvoker.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112368), System.Windows.Forms.HorizontalAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.ContextInvoker.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330762))
        ElleFen.MethodHelper.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112372)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112376), ElleFen.IconSet.SplitMenu(112380), ElleFen.IconSet.SplitMenu(112384)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112388), ElleFen.IconSet.SplitMenu(112392)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(315319))
        ElleFen.FileConverter.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112396), ElleFen.IconSet.SplitMenu(112400)))
        ElleFen.DeviceService.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112404))
        ElleFen.PartitionScope.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(58409))
        ElleFen.ContextCollection.SplitMenu(ElleFen.FileQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112408), System.Drawing.ContentAlignment))
        ElleFen.VectorContext.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112412), ElleFen.IconSet.SplitMenu(112416), ElleFen.IconSet.SplitMenu(112420)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112424)))
        ElleFen.DriveDictionary.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112428), ElleFen.IconSet.SplitMenu(112432), ElleFen.IconSet.SplitMenu(112436)))
        ElleFen.ConnectionManager.ClearContext(ElleFen.TextFileManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112440)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112444), ElleFen.IconSet.SplitMenu(112448)))
        ElleFen.Connection.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112452))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(327504))
        ElleFen.FileConverter.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112456), ElleFen.IconSet.SplitMenu(112460)))
        ElleFen.DeviceService.SplitMenu(ElleFen.TextFileManager.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112464))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.TextFileManager.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330847))
        ElleFen.MethodHelper.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112468)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112472), ElleFen.IconSet.SplitMenu(112476), ElleFen.IconSet.SplitMenu(112480)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112484), ElleFen.IconSet.SplitMenu(112488)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314664))
        ElleFen.FileConverter.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112492), ElleFen.IconSet.SplitMenu(112496)))
        ElleFen.DeviceService.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112500))
        ElleFen.PartitionScope.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79262))
        ElleFen.ContextCollection.SplitMenu(ElleFen.TreeNodeSetConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112504), System.Drawing.ContentAlignment))
        ' Fourteen members are placed under PluginScopeConditionTable. They are four button-style
        ' members (StoreHelper, FormSite, AddinContext, ClientSite), four ContentAlignment-ending
        ' members (Domain, WindowScope, ProcessStack, PathDictionary), four list members
        ' (MethodList, DomainSet, ClientAttribute, GroupSite) and two date members
        ' (ConnectionService, ActionEditor).
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.StoreHelperConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.FormSiteConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.AddinContextConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.ClientSiteConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.DomainConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.MethodList.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.WindowScopeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.ProcessStackConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.PathDictionaryConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.ConnectionService.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.ActionEditor.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.DomainSet.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.ClientAttribute.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me)), ElleFen.GroupSite.SplitMenu(Me))
        ' PluginScopeConditionTable follows the same settings pattern as
        ' PageManagerConditionTable: a DockStyle, a Point, a key, a Size and one integer, all
        ' after its children are placed.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112508), System.Windows.Forms.DockStyle))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112512), ElleFen.IconSet.SplitMenu(112516)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317592))
        ElleFen.FileConverter.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112520), ElleFen.IconSet.SplitMenu(112524)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PluginScopeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112528))
        ElleFen.GroupStack.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112532), ElleFen.IconSet.SplitMenu(112536), ElleFen.IconSet.SplitMenu(112540)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112544), ElleFen.IconSet.SplitMenu(112548), ElleFen.IconSet.SplitMenu(112552)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112556), ElleFen.IconSet.SplitMenu(112560), ElleFen.IconSet.SplitMenu(112564)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112568), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112572)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112576), ElleFen.IconSet.SplitMenu(112580), ElleFen.IconSet.SplitMenu(112584)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(328239))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112588), ElleFen.IconSet.SplitMenu(112592)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328280))
        ElleFen.FileConverter.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112596), ElleFen.IconSet.SplitMenu(112600)))
        ElleFen.DeviceService.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112604))
        ' In this group the LineInvoker and MenuItemConverter Booleans replace the StubTree key
        ' used by MenuItemTable and GroupList. Each is nonzero-is-True.
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112608)))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112612), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.StoreHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328309))
        ElleFen.FunctionManager.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112616)))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.StoreHelperConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112620)))
        ElleFen.GroupStack.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112624), ElleFen.IconSet.SplitMenu(112628), ElleFen.IconSet.SplitMenu(112632)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112636), ElleFen.IconSet.SplitMenu(112640), ElleFen.IconSet.SplitMenu(112644)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112648), ElleFen.IconSet.SplitMenu(112652), ElleFen.IconSet.SplitMenu(112656)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112660), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112664)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112668), ElleFen.IconSet.SplitMenu(112672), ElleFen.IconSet.SplitMenu(112676)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(328660))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112680), ElleFen.IconSet.SplitMenu(112684)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328701))
        ElleFen.FileConverter.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112688), ElleFen.IconSet.SplitMenu(112692)))
        ElleFen.DeviceService.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112696))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112700)))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112704), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.FormSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328730))
        ElleFen.FunctionManager.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112708)))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.FormSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112712)))
        ElleFen.GroupStack.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112716), ElleFen.IconSet.SplitMenu(112720), ElleFen.IconSet.SplitMenu(112724)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112728), ElleFen.IconSet.SplitMenu(112732), ElleFen.IconSet.SplitMenu(112736)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112740), ElleFen.IconSet.SplitMenu(112744), ElleFen.IconSet.SplitMenu(112748)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112752), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112756)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112760), ElleFen.IconSet.SplitMenu(112764), ElleFen.IconSet.SplitMenu(112768)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(330896))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112772), ElleFen.IconSet.SplitMenu(112776)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330941))
        ElleFen.FileConverter.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112780), ElleFen.IconSet.SplitMenu(112784)))
        ElleFen.DeviceService.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112788))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112792)))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112796), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.AddinContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(330974))
        ElleFen.FunctionManager.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112800)))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.AddinContextConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112804)))
        ElleFen.GroupStack.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112808), ElleFen.IconSet.SplitMenu(112812), ElleFen.IconSet.SplitMenu(112816)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112820), ElleFen.IconSet.SplitMenu(112824), ElleFen.IconSet.SplitMenu(112828)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112832), ElleFen.IconSet.SplitMenu(112836), ElleFen.IconSet.SplitMenu(112840)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112844), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112848)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112852), ElleFen.IconSet.SplitMenu(112856), ElleFen.IconSet.SplitMenu(112860)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(toolStripManager, ElleFen.NodeService.SplitMenu(328384))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112864), ElleFen.IconSet.SplitMenu(112868)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328427))
        ElleFen.FileConverter.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112872), ElleFen.IconSet.SplitMenu(112876)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112880))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112884)))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112888), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.ClientSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328458))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112892)))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.ClientSiteConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112896)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112900)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112904), ElleFen.IconSet.SplitMenu(112908), ElleFen.IconSet.SplitMenu(112912)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112916), ElleFen.IconSet.SplitMenu(112920)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313632))
        ElleFen.FileConverter.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(112924), ElleFen.IconSet.SplitMenu(112928)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(112932))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
        ElleFen.ContextCollection.SplitMenu(ElleFen.DomainConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112936), System.Drawing.ContentAlignment))
        ' MethodList, DomainSet, ClientAttribute and GroupSite get identical sequences that start
        ' with an AutoCompleteMode and an AutoCompleteSource. AutoCompleteMode defines None 0,
        ' Suggest 1, Append 2 and SuggestAppend 3.
        ElleFen.GroupSerializerConditionTable.SplitMenu(ElleFen.MethodList.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112940), System.Windows.Forms.AutoCompleteMode))
        ' The AutoCompleteSource values are not contiguous: FileSystem 1, HistoryList 2,
        ' RecentlyUsedList 4, AllUrl 6, AllSystemSources 7, FileSystemDirectories 32, CustomSource
        ' 64, None 128, ListItems 256. Zero is not a member, and CType does not catch a stored
        ' zero.
        ElleFen.ToolbarDesignerConditionTable.SplitMenu(ElleFen.MethodList.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112944), System.Windows.Forms.AutoCompleteSource))
        ElleFen.ActionSettings.SplitMenu(ElleFen.MethodList.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112948), ElleFen.IconSet.SplitMenu(112952), ElleFen.IconSet.SplitMenu(112956)))
        ' This FlatStyle goes through CommandConverter.ClearContext rather than ToolboxEventArgs,
        ' the call used by the button-style members. Keep the two paths apart when changing either
        ' kind.
        ElleFen.CommandConverter.ClearContext(ElleFen.MethodList.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(112960), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.MethodList.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(112964)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.MethodList.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(112968), ElleFen.IconSet.SplitMenu(112972), ElleFen.IconSet.SplitMenu(112976)))
        ' Three Booleans follow in the same order for all four list members: TextFileQueue, then
        ' DeploymentEventArgs, then PageContext.
        ElleFen.TextFileQueue.SplitMenu(ElleFen.MethodList.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112980)))
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.MethodList.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112984)))
        ElleFen.PageContext.ClearContext(ElleFen.MethodList.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(112988)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MethodList.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(112992), ElleFen.IconSet.SplitMenu(112996)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MethodList.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331061))
        ElleFen.FileConverter.SplitMenu(ElleFen.MethodList.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113000), ElleFen.IconSet.SplitMenu(113004)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MethodList.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113008))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.MethodList.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331086))
        ElleFen.MethodHelper.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113012)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113016), ElleFen.IconSet.SplitMenu(113020), ElleFen.IconSet.SplitMenu(113024)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113028), ElleFen.IconSet.SplitMenu(113032)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(316533))
        ElleFen.FileConverter.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113036), ElleFen.IconSet.SplitMenu(113040)))
        ElleFen.DeviceService.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113044))
        ElleFen.PartitionScope.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
        ElleFen.ContextCollection.SplitMenu(ElleFen.WindowScopeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113048), System.Drawing.ContentAlignment))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113052)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113056), ElleFen.IconSet.SplitMenu(113060), ElleFen.IconSet.SplitMenu(113064)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113068), ElleFen.IconSet.SplitMenu(113072)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313619))
        ElleFen.FileConverter.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113076), ElleFen.IconSet.SplitMenu(113080)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113084))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331177))
        ElleFen.ContextCollection.SplitMenu(ElleFen.ProcessStackConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113088), System.Drawing.ContentAlignment))
        ElleFen.MethodHelper.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113092)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113096), ElleFen.IconSet.SplitMenu(113100), ElleFen.IconSet.SplitMenu(113104)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113108), ElleFen.IconSet.SplitMenu(113112)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314425))
        ElleFen.FileConverter.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113116), ElleFen.IconSet.SplitMenu(113120)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113124))
        ElleFen.PartitionScope.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(68591))
        ElleFen.ContextCollection.SplitMenu(ElleFen.PathDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113128), System.Drawing.ContentAlignment))
        ' The FontStyle cast accepts combined flags (Regular 0, Bold 1, Italic 2, Underline 4,
        ' Strikeout 8). A stored 3, for example, means Bold and Italic. The GraphicsUnit members
        ' run from World 0 to Millimeter 6. The final Byte conversion raises OverflowException for
        ' a stored value outside 0–255, unless the project removes integer overflow checks, and
        ' that would stop the window from being built.
        ElleFen.EditorResolverConditionTable.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(113132), CType(ElleFen.IconSet.SplitMenu(113136), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(113140), System.Drawing.GraphicsUnit), CType(ElleFen.IconSet.SplitMenu(113144), Byte)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113148)))
        ' DateTimePickerFormat defines Long 1, Short 2, Time 4 and Custom 8. Zero and other
        ' numbers pass the unchecked CType without error.
        ElleFen.StreamInfoConditionTable.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113152), System.Windows.Forms.DateTimePickerFormat))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113156), ElleFen.IconSet.SplitMenu(113160)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331186))
        ' This Boolean is set for ConnectionService only; ActionEditor's otherwise matching group
        ' does not set it.
        ElleFen.DriveResolverConditionTable.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113164)))
        ElleFen.FileConverter.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113168), ElleFen.IconSet.SplitMenu(113172)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113176))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ConnectionService.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113180)))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.ConnectionService.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331201))
        ' This is the second date member. Its settings match ConnectionService's in order, apart
        ' from the DriveResolverConditionTable Boolean, and the same Byte range rule applies to
        ' its final argument.
        ElleFen.EditorResolverConditionTable.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(113184), CType(ElleFen.IconSet.SplitMenu(113188), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(113192), System.Drawing.GraphicsUnit), CType(ElleFen.IconSet.SplitMenu(113196), Byte)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113200)))
        ElleFen.StreamInfoConditionTable.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113204), System.Windows.Forms.DateTimePickerFormat))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113208), ElleFen.IconSet.SplitMenu(113212)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331260))
        ElleFen.FileConverter.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113216), ElleFen.IconSet.SplitMenu(113220)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113224))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ActionEditor.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113228)))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.ActionEditor.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331277))
        ElleFen.GroupSerializerConditionTable.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113232), System.Windows.Forms.AutoCompleteMode))
        ElleFen.ToolbarDesignerConditionTable.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113236), System.Windows.Forms.AutoCompleteSource))
        ElleFen.ActionSettings.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113240), ElleFen.IconSet.SplitMenu(113244), ElleFen.IconSet.SplitMenu(113248)))
        ElleFen.CommandConverter.ClearContext(ElleFen.DomainSet.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113252), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113256)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113260), ElleFen.IconSet.SplitMenu(113264), ElleFen.IconSet.SplitMenu(113268)))
        ElleFen.TextFileQueue.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113272)))
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.DomainSet.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113276)))
        ElleFen.PageContext.ClearContext(ElleFen.DomainSet.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113280)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113284), ElleFen.IconSet.SplitMenu(113288)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328805))
        ElleFen.FileConverter.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113292), ElleFen.IconSet.SplitMenu(113296)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DomainSet.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113300))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.DomainSet.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331342))
        ElleFen.GroupSerializerConditionTable.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113304), System.Windows.Forms.AutoCompleteMode))
        ElleFen.ToolbarDesignerConditionTable.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113308), System.Windows.Forms.AutoCompleteSource))
        ElleFen.ActionSettings.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113312), ElleFen.IconSet.SplitMenu(113316), ElleFen.IconSet.SplitMenu(113320)))
        ElleFen.CommandConverter.ClearContext(ElleFen.ClientAttribute.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113324), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113328)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113332), ElleFen.IconSet.SplitMenu(113336), ElleFen.IconSet.SplitMenu(113340)))
        ElleFen.TextFileQueue.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113344)))
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.ClientAttribute.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113348)))
        ElleFen.PageContext.ClearContext(ElleFen.ClientAttribute.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113352)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113356), ElleFen.IconSet.SplitMenu(113360)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.NodeService.SplitMenu(328535))
        ElleFen.FileConverter.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113364), ElleFen.IconSet.SplitMenu(113368)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113372))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.ClientAttribute.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331431))
        ElleFen.GroupSerializerConditionTable.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113376), System.Windows.Forms.AutoCompleteMode))
        ElleFen.ToolbarDesignerConditionTable.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113380), System.Windows.Forms.AutoCompleteSource))
        ElleFen.ActionSettings.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113384), ElleFen.IconSet.SplitMenu(113388), ElleFen.IconSet.SplitMenu(113392)))
        ElleFen.CommandConverter.ClearContext(ElleFen.GroupSite.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113396), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113400)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113404), ElleFen.IconSet.SplitMenu(113408), ElleFen.IconSet.SplitMenu(113412)))
        ElleFen.TextFileQueue.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113416)))
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.GroupSite.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113420)))
        ElleFen.PageContext.ClearContext(ElleFen.GroupSite.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113424)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113428), ElleFen.IconSet.SplitMenu(113432)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331520))
        ElleFen.FileConverter.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113436), ElleFen.IconSet.SplitMenu(113440)))
        ElleFen.DeviceService.SplitMenu(ElleFen.GroupSite.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113444))
        ElleFen.ControlScope.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.GroupSite.SplitMenu(Me), ElleFen.NodeService.SplitMenu(331086))
        ' AspectOptionsConditionTable, the third container, holds a single child,
        ' BookmarkManagerConditionTable. ImageLayout defines None 0, Tile 1, Center 2, Stretch 3
        ' and Zoom 4.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113448), ElleFen.IconSet.SplitMenu(113452), ElleFen.IconSet.SplitMenu(113456)))
        ElleFen.DirectoryTree.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113460), System.Windows.Forms.ImageLayout))
        ' The child is placed before the container's DockStyle, Point, Size and integer are set.
        ' This is the same order the other two containers use.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me)), ElleFen.BookmarkManagerConditionTable.SplitMenu(Me))
        ElleFen.ConnectionToken.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113464), System.Windows.Forms.DockStyle))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113468), ElleFen.IconSet.SplitMenu(113472)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314388))
        ElleFen.FileConverter.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113476), ElleFen.IconSet.SplitMenu(113480)))
        ElleFen.DeviceService.SplitMenu(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113484))
        ' BookmarkManagerConditionTable takes two of its settings from parameterless factories
        ' (DatabaseQueue and EditorTable) instead of stored numbers. Its MethodHelper call goes
        ' through ActionManager with an extra FontStyle, unlike every other MethodHelper call
        ' here.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113488), System.Windows.Forms.DockStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), ElleFen.ActionManager.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(113492), CType(ElleFen.IconSet.SplitMenu(113496), System.Drawing.FontStyle)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), ElleFen.EditorTable.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), New Point(ElleFen.IconSet.SplitMenu(113500), ElleFen.IconSet.SplitMenu(113504)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313656))
        ElleFen.FileConverter.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), New Size(ElleFen.IconSet.SplitMenu(113508), ElleFen.IconSet.SplitMenu(113512)))
        ElleFen.DeviceService.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113516))
        ElleFen.ContextCollection.SplitMenu(ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(113520), System.Drawing.ContentAlignment))
        ' AspectDictionaryConditionTable gets its own four settings here: three integers and one
        ' Boolean. All seventeen ControlScope calls that pass it as first argument have already
        ' run at this point.
        ElleFen.XmlFileStream.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113524))
        ElleFen.FileStack.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113528))
        ElleFen.AssistantSet.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113532)))
        ElleFen.FunctionSite.SplitMenu(ElleFen.AspectDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(113536))
        ' The SizeF is built from two IconSet.ebf values, width first. AutoScaleMode, set just
        ' below, defines None 0, Font 1, Dpi 2 and Inherit 3.
        ElleFen.Pciture.SplitMenu(Me, New SizeF(ElleFen.IconSet.ebf(113540), ElleFen.IconSet.ebf(113544)))
        ElleFen.PluginContext.SplitMenu(Me, CType(ElleFen.IconSet.SplitMenu(113548), System.Windows.Forms.AutoScaleMode))
        ElleFen.ServerAttribute.SplitMenu(Me, ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(113552), ElleFen.IconSet.SplitMenu(113556), ElleFen.IconSet.SplitMenu(113560)))
        ' The form's own Size is set only after every child has its Location and Size.
        ElleFen.EditorSet.SplitMenu(Me, New Size(ElleFen.IconSet.SplitMenu(113564), ElleFen.IconSet.SplitMenu(113568)))
        ' The three containers are passed with the form in the same order used by the opening
        ' StreamStack group and the closing DatabaseScope group.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PageManagerConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PluginScopeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.AspectOptionsConditionTable.SplitMenu(Me))
        ' FormBorderStyle defines None 0, FixedSingle 1, Fixed3D 2, FixedDialog 3, Sizable 4,
        ' FixedToolWindow 5 and SizableToolWindow 6.
        ElleFen.ToolbarFactory.ClearContext(Me, CType(ElleFen.IconSet.SplitMenu(113572), System.Windows.Forms.FormBorderStyle))
        ' Three Booleans for the form, then a key, then two more Booleans. Each Boolean is
        ' zero-is-False, anything else True.
        ElleFen.PathLayout.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113576)))
        ElleFen.ConfigSerializer.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113580)))
        ElleFen.FunctionCollection.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113584)))
        ElleFen.BuilderSerializer.ClearContext(Me, ElleFen.NodeService.SplitMenu(331545))
        ElleFen.GroupService.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113588)))
        ElleFen.OptionsSerializer.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113592)))
        ' FormStartPosition defines Manual 0, CenterScreen 1, WindowsDefaultLocation 2,
        ' WindowsDefaultBounds 3 and CenterParent 4.
        ElleFen.MethodStack.ClearContext(Me, CType(ElleFen.IconSet.SplitMenu(113596), System.Windows.Forms.FormStartPosition))
        ElleFen.NodeResolver.SplitMenu(Me, ElleFen.NodeService.SplitMenu(331582))
        ' This is the closing group that pairs with the StreamStack calls at the top, in the same
        ' container order and ending with the form. OutlineSettings.ClearContext is applied to
        ' PageManagerConditionTable only, not to the other two containers.
        ElleFen.DatabaseScope.ClearContext(ElleFen.PageManagerConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113600)))
        ElleFen.OutlineSettings.ClearContext(ElleFen.PageManagerConditionTable.SplitMenu(Me))
        ElleFen.DatabaseScope.ClearContext(ElleFen.PluginScopeConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113604)))
        ElleFen.DatabaseScope.ClearContext(ElleFen.AspectOptionsConditionTable.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(113608)))
        ElleFen.DatabaseScope.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(113612)))
    End Sub
End Class
End Namespace
