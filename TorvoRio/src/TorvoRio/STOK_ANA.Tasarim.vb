' Builds the entire STOK_ANA form in one straight pass. It creates the child objects and stores
' them on Me, then configures a grid whose settings use DataGridView enums, together with its
' twelve columns and twelve cell styles. It also fills two tool strips and one sub-item list from
' arrays, sets up groups of controls and three panel items, and finally sets form-level values.
' All creation calls come before the first configuration call, and opening calls made on four
' containers and on Me are answered by closing calls at the very end. The shared state is the
' members on Me, the nextVersion member, the resources object and the local style and array
' variables.
Imports ElleFen

Namespace TorvoRio
Partial Public Class STOK_ANA
    Inherits Form

    ''' <summary>
    ''' The only method in this part of the class, running top to bottom with no branches or loops.
    ''' DebuggerStepThrough makes the debugger step over it rather than into it, so a breakpoint
    ''' inside is needed to watch it run. The sections follow a fixed order: create objects, open
    ''' brackets, grid and columns, the first tool strip with its sub-list, control groups, the
    ''' second tool strip, containers and panel items, form settings, then closing calls. Each
    ''' IconSet argument appears once, and the arguments rise by 4 in source order, shared between
    ''' IconSet.SplitMenu and IconSet.ebf.
    ''' </summary>
    <DebuggerStepThrough()>
    Private Sub SplitMenu()
    ' nextVersion has no Dim, so this assigns a member of the form rather than a local. It must be
    ' set first because ImageFactoryConditionTable (twice) and BookmarkLoader read it during
    ' creation below. If this line moved lower, those calls would receive whatever the member held
    ' before this assignment.
    nextVersion = ControlSet.SplitMenu()
    ' Twelve style variables come from twelve separate AddinConverterConditionTable.SplitMenu
    ' calls, one per variable. Each is configured later and then handed to exactly one target.
    ' Styles 1 to 5 go to the grid object. Style 6 goes to the second entry stored in columnArray,
    ' and styles 7 to 12 go to the seventh through twelfth entries. A style is always configured
    ' before its hand-off, so new settings belong above the hand-off call.
    Dim cellStyle1 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle2 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle3 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle4 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle5 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle6 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle7 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle8 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle9 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle10 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle11 = AddinConverterConditionTable.SplitMenu()
    Dim cellStyle12 = AddinConverterConditionTable.SplitMenu()
    ' resources is built once from three nested calls and then reused. Every later image lookup
    ' calls PathCollection.SplitMenu(resources, NodeService value) and wraps the result in
    ' ReferenceAttributePartitionSettings, so the key argument is the only thing that changes
    ' between lookups. For example, the first tool-strip item uses the key from
    ' NodeService.SplitMenu(319584). DriveStack and ComponentToken both take these lookups. The
    ' variable must exist before the first of them, which is why it sits ahead of the creation
    ' block.
    Dim resources = TextFileCollection.SplitMenu(StoreInfo.SplitMenu(TemplateEventArgsCommandManager.SplitMenu()))
    ' Start of the creation block. Each two-argument call passes Me and a freshly produced object
    ' for storage on the form. Configuration code later reads objects back with one-argument calls
    ' that take only Me, and the setter names here do not match those getter names. The whole
    ' block runs before any getter is used, so a configuration call never acts on an object that
    ' has not yet been stored.
    SolutionManagerPartitionSettings.SplitMenu(Me, FileDictionary.SplitMenu())
    ' ReferenceLayoutConditionTable supplies the objects for this and the following eleven calls,
    ' twelve in a row. ProjectStack supplies four right after these and one more further down.
    ProjectEditorPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    WindowContextPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    PackageTokenPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    SymbolManagerPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    EditorManagerPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    PackageFactoryPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    PathScopePartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    VectorFactoryPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    ConditionSetPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    DirectorySitePartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    DialogScopePartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    ImageDictionaryPartitionSettings.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu())
    ' The ProjectStack-backed objects start here. Besides these four, ProjectStack feeds one more
    ' object further down the creation block.
    AspectEditorPartitionSettings.SplitMenu(Me, ProjectStack.SplitMenu())
    OptionsCollectionPartitionSettings.SplitMenu(Me, ProjectStack.SplitMenu())
    ToolbarSettingsPartitionSettings.SplitMenu(Me, ProjectStack.SplitMenu())
    AspectSettingsPartitionSettings.SplitMenu(Me, ProjectStack.SplitMenu())
    ' The first use of the nextVersion member assigned at the top. ImageFactoryConditionTable
    ' receives it here and again further down, and BookmarkLoader receives it once. This
    ' dependency is why the assignment must stay ahead of the creation block.
    ToolboxHelperPartitionSettings.SplitMenu(Me, ImageFactoryConditionTable.SplitMenu(nextVersion))
    ' Most of the remaining objects come from AssemblyResolverConditionTable.
    ' DialogStackConditionTable is interleaved at several points, so the choice of factory follows
    ' each member and not its position. When adding a member, copy the factory from a member of
    ' the same kind rather than from its neighbour.
    PaneEditorPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ActivatorPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ImageDesignerPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    BuilderLayoutPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ConditionManagerPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    PcitureStackPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ProcessServicePartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    StubOptionsPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ConnectionConverterPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ControlQueuePartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    BuilderTreePartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    NetworkManagerPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    TemplateListPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    LineDesignerPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    StubEditorPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ToolboxManagerPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ConnectionDictionaryPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    WindowFactoryPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    OutlineInfoPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    NodeTokenPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    FormResolverPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    PaneTreePartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    WindowResolverPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    DockingPaneResolverPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    ProjectFactoryPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    PackageOptionsPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ClientInvokerPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    DeviceInvokerPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ' Queue is written with its ElleFen namespace even though ElleFen is imported. The
    ' qualification pins the name to that type rather than any other type called Queue that could
    ' be in scope. The same form is used for Deployment throughout.
    QueueListPartitionSettings.SplitMenu(Me, ElleFen.Queue.SplitMenu())
    ' TextFileFactory backs this and several following members; ProjectStack is interleaved once
    ' in the middle.
    ReferenceInvokerPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    MethodQueuePartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    OutlineEditorPartitionSettings.SplitMenu(Me, ProjectStack.SplitMenu())
    DriveTypePartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    ConfigInvokerPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    PackageInvokerPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    ActionDesignerPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    SelectionTablePartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    FunctionHelperPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    ViewTokenPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    BuilderEditorPartitionSettings.SplitMenu(Me, TextFileFactory.SplitMenu())
    ConnectionTypePartitionSettings.SplitMenu(Me, ImageFactoryConditionTable.SplitMenu(nextVersion))
    FormEventArgsPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    FunctionSerializerPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ContextEventArgsPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    ControlResolverPartitionSettings.SplitMenu(Me, DialogStackConditionTable.SplitMenu())
    ReferenceSetPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    RegistryListPartitionSettings.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu())
    ' BookmarkLoader takes nextVersion, the third reader of the member set at the top of the
    ' method.
    TreeNodeLoaderPartitionSettings.SplitMenu(Me, BookmarkLoader.SplitMenu(nextVersion))
    DialogStreamPartitionSettings.SplitMenu(Me, ElleFen.Queue.SplitMenu())
    ' BookmarkAttribute is the factory for this single member only.
    AddinSetPartitionSettings.SplitMenu(Me, BookmarkAttribute.SplitMenu())
    ' Each New expression creates its own ContextManager, so these three members never share one
    ' instance. These are the only members in the block built with New rather than through a
    ' factory call.
    ServerEditorPartitionSettings.SplitMenu(Me, New ContextManager())
    DriveOptionsPartitionSettings.SplitMenu(Me, New ContextManager())
    RegistryInvokerPartitionSettings.SplitMenu(Me, New ContextManager())
    ' The grid object, read with NetworkTypeToolboxLayout.SplitMenu(Me), gets a single-argument
    ' opening call here. The closing single-argument call on the same grid is
    ' FileTableConditionTable, just before the final DatabaseScope calls. All of the grid's
    ' configuration runs between the two.
    FunctionLayoutConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me))
    ' StreamStack.ClearContext opens a bracket on each of four containers: NetworkType,
    ' PaneFactory, GroupEditor and NetworkAttribute. At the end, DatabaseScope.ClearContext closes
    ' the same four containers with a flag each, and PaneFactory also gets
    ' OutlineSettings.ClearContext. When adding a container that gets this treatment, add both its
    ' opening and closing calls.
    StreamStack.ClearContext(NetworkTypePartitionSettings.SplitMenu(Me))
    StreamStack.ClearContext(PaneFactoryPartitionSettings.SplitMenu(Me))
    StreamStack.ClearContext(GroupEditorPartitionSettings.SplitMenu(Me))
    StreamStack.ClearContext(NetworkAttributePartitionSettings.SplitMenu(Me))
    ' Opens the bracket on the form itself. DatabaseScope.SplitMenu(Me, flag), the last statement
    ' of the method, answers it. Everything between the two is form setup.
    StreamStack.SplitMenu(Me)
    ' Flags in this method are built by comparing an IconSet integer with zero. A result of 0
    ' gives False, and any other value, such as 1 or 7, gives True. The three calls here set three
    ' Boolean properties on the grid.
    ComponentOptionsConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324784) <> 0)
    FormHelperConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324788) <> 0)
    AssistantListPartitionSettings.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324792) <> 0)
    ' cellStyle1 gets two settings: a value from StoreInvokerConditionTable and a Deployment
    ' value. It receives no alignment, unlike styles 2, 3, 4 and 7 to 12. After these two settings
    ' it is handed to the grid by CommandFactoryConditionTable.
    ConfigLoaderConditionTable.SplitMenu(cellStyle1, StoreInvokerConditionTable.SplitMenu())
    ' ElleFen.Deployment.SplitMenu combines a NodeService value with an IconSet.ebf value. Every
    ' Deployment call in this method passes NodeService.SplitMenu(74561) as the first argument,
    ' except the three panel items, which use 317637. So the ebf argument is the only part that
    ' varies from one style or control to the next. ebf is the non-integer counterpart of
    ' IconSet.SplitMenu and also feeds the SizeF near the end.
    FunctionEventArgs.SplitMenu(cellStyle1, ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(324796)))
    ' Hand-off of cellStyle1 to the grid, after both of its settings.
    CommandFactoryConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), cellStyle1)
    ' CType converts the integer to AnchorStyles. AnchorStyles is a flags enum, so one integer can
    ' carry several edges combined bitwise. The same conversion sets the anchor on StreamInfo,
    ' EditorResolver, GroupSerializer and the six anchored controls further down.
    ProjectSettingsConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(324800), AnchorStyles))
    ' The grid gets a BorderStyle through ConditionStreamConditionTable. NetworkAttribute's
    ' BorderStyle is set through a different helper, ContextProviderConditionTable.
    ConditionStreamConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(324804), BorderStyle))
    ' cellStyle2 gets seven settings in this order: alignment, a DockingPaneFactoryConditionTable
    ' value, Deployment, StubCollection, ActivityLoader, DatabaseOptions and a
    ' DataGridViewTriState value. cellStyle4 repeats exactly these producers in the same order and
    ' differs only in its IconSet arguments. cellStyle3 swaps in DeploymentTableConditionTable and
    ' ControlEditorConditionTable for two of the producers.
    ControlInvoker.SplitMenu(cellStyle2, CType(IconSet.SplitMenu(324808), DataGridViewContentAlignment))
    ConfigLoaderConditionTable.SplitMenu(cellStyle2, DockingPaneFactoryConditionTable.SplitMenu())
    FunctionEventArgs.SplitMenu(cellStyle2, ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(324812)))
    StoreProviderConditionTable.SplitMenu(cellStyle2, StubCollectionConditionTable.SplitMenu())
    ConfigScopeConditionTable.SplitMenu(cellStyle2, ActivityLoaderConditionTable.SplitMenu())
    MenuConditionTable.SplitMenu(cellStyle2, DatabaseOptionsConditionTable.SplitMenu())
    CommandOptionsConditionTable.SplitMenu(cellStyle2, CType(IconSet.SplitMenu(324816), DataGridViewTriState))
    ' ActivatorSetConditionTable hands cellStyle2 to the grid after all seven of its settings.
    ' Styles 1 to 5 each reach the grid through a different helper, so the helper decides which
    ' grid property a style fills.
    ActivatorSetConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), cellStyle2)
    ' A plain integer from IconSet, not converted to a flag or an enum, goes to
    ' TemplateServiceConditionTable. The next line sets the grid's column-header height sizing
    ' mode.
    TemplateServiceConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324820))
    MenuItemResolverConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(324824), DataGridViewColumnHeadersHeightSizeMode))
    ' gridColumns is the column collection read from the grid. columnArray comes from
    ' ProcessInfoPartitionSettings, sized by an IconSet value. The next twelve lines store one
    ' column object each at IconSet-derived positions, and StoreTokenConditionTable then passes
    ' the complete array to the collection in a single call. Adding a column needs a new position
    ' and a size that covers it. Any slot the array cannot hold fails here, before the grid
    ' receives anything.
    Dim gridColumns = OutlineOptions.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me))
    Dim columnArray = ProcessInfoPartitionSettings.SplitMenu(IconSet.SplitMenu(324828))
    ' Each column is read back from the form with its getter. The same getters reappear below when
    ' each column gets its own settings after being added.
    columnArray(IconSet.SplitMenu(324832)) = FileScopePartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324836)) = MenuItemTablePartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324840)) = OutlineEventArgsPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324844)) = MenuOptionsPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324848)) = GroupListPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324852)) = ToolbarQueuePartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324856)) = FileQueuePartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324860)) = TreeNodeSetPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324864)) = StoreHelperPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324868)) = FormSitePartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324872)) = AddinContextPartitionSettings.SplitMenu(Me)
    columnArray(IconSet.SplitMenu(324876)) = ClientSitePartitionSettings.SplitMenu(Me)
    ' The columns are added all at once and configured afterwards, so column settings do not
    ' depend on running before this call.
    StoreTokenConditionTable.SplitMenu(gridColumns, columnArray)
    ' cellStyle3 gets seven settings in the same order as cellStyle2. Its second and fourth
    ' producers are DeploymentTableConditionTable and ControlEditorConditionTable instead of
    ' DockingPaneFactory and StubCollection.
    ControlInvoker.SplitMenu(cellStyle3, CType(IconSet.SplitMenu(324880), DataGridViewContentAlignment))
    ConfigLoaderConditionTable.SplitMenu(cellStyle3, DeploymentTableConditionTable.SplitMenu())
    FunctionEventArgs.SplitMenu(cellStyle3, ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(324884)))
    StoreProviderConditionTable.SplitMenu(cellStyle3, ControlEditorConditionTable.SplitMenu())
    ConfigScopeConditionTable.SplitMenu(cellStyle3, ActivityLoaderConditionTable.SplitMenu())
    MenuConditionTable.SplitMenu(cellStyle3, DatabaseOptionsConditionTable.SplitMenu())
    CommandOptionsConditionTable.SplitMenu(cellStyle3, CType(IconSet.SplitMenu(324888), DataGridViewTriState))
    ' MenuDictionaryConditionTable hands cellStyle3 to the grid. More grid settings follow: a
    ' flag, a LineStack value, a Point location, another flag, a NodeService value through
    ' BuilderSerializer and one more flag.
    MenuDictionaryConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), cellStyle3)
    SymbolConverterConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324892) <> 0)
    PackageConverterConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), LineStack.SplitMenu())
    ' New Point takes two IconSet integers. MenuItemCollection with a Point is applied the same
    ' way to nearly every control in the method, so it is the shared setter for that Point value.
    MenuItemCollection.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(324896), IconSet.SplitMenu(324900)))
    AspectScopeConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324904) <> 0)
    ' BuilderSerializer.SplitMenu with a NodeService value is applied to almost every control. The
    ' form uses BuilderSerializer.ClearContext instead, so the SplitMenu and ClearContext variants
    ' serve different targets.
    BuilderSerializer.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(403399))
    DomainSerializerConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324908) <> 0)
    ' cellStyle4 gets the same seven producers in the same order as cellStyle2; only its IconSet
    ' arguments differ.
    ControlInvoker.SplitMenu(cellStyle4, CType(IconSet.SplitMenu(324912), DataGridViewContentAlignment))
    ConfigLoaderConditionTable.SplitMenu(cellStyle4, DockingPaneFactoryConditionTable.SplitMenu())
    FunctionEventArgs.SplitMenu(cellStyle4, ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(324916)))
    StoreProviderConditionTable.SplitMenu(cellStyle4, StubCollectionConditionTable.SplitMenu())
    ConfigScopeConditionTable.SplitMenu(cellStyle4, ActivityLoaderConditionTable.SplitMenu())
    MenuConditionTable.SplitMenu(cellStyle4, DatabaseOptionsConditionTable.SplitMenu())
    CommandOptionsConditionTable.SplitMenu(cellStyle4, CType(IconSet.SplitMenu(324920), DataGridViewTriState))
    ' ControlConverterConditionTable hands cellStyle4 to the grid. Two more grid settings follow:
    ' an integer through EmulatorTypeConditionTable and the row-header width sizing mode.
    ControlConverterConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), cellStyle4)
    EmulatorTypeConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324924))
    QueueInvokerConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(324928), DataGridViewRowHeadersWidthSizeMode))
    ' cellStyle5 gets only two settings: a value from EditorTable and a Deployment value. The same
    ' EditorTable.SplitMenu() producer also gives the LineColor of the three panel items and the
    ' EditorConverter value for MenuItemToken.
    ConfigLoaderConditionTable.SplitMenu(cellStyle5, EditorTable.SplitMenu())
    FunctionEventArgs.SplitMenu(cellStyle5, ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(324932)))
    ' ProcessHelperConditionTable hands cellStyle5 to the grid, the last of the five grid-level
    ' styles.
    ProcessHelperConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), cellStyle5)
    ' VectorSerializerConditionTable.SplitMenu(grid) returns a sub-object of the grid. It is read
    ' twice, and ConditionSite and NetworkEventArgs set an integer and a DataGridViewTriState on
    ' it, not on the grid itself.
    ConditionSite.SplitMenu(VectorSerializerConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(324936))
    NetworkEventArgs.SplitMenu(VectorSerializerConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me)), CType(IconSet.SplitMenu(324940), DataGridViewTriState))
    ' The grid's selection mode, its Size and a DeviceService integer are its last settings before
    ' the per-column blocks.
    PackageServiceConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(324944), DataGridViewSelectionMode))
    FileConverter.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(324948), IconSet.SplitMenu(324952)))
    DeviceService.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(324956))
    ' Start of the per-column settings. Each column gets a NodeService value through
    ' DomainAttributeConditionTable, another through XmlFileEventArgsConditionTable and a flag
    ' through AssemblyOptionsConditionTable; most also get an integer through ActivatorDesigner.
    ' The first column (FileScope) is the only one given a NodeFactory flag. It also has no cell
    ' style.
    DomainAttributeConditionTable.SplitMenu(FileScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(62285))
    XmlFileEventArgsConditionTable.SplitMenu(FileScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318905))
    AssemblyOptionsConditionTable.SplitMenu(FileScopePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324960) <> 0)
    NodeFactory.SplitMenu(FileScopePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324964) <> 0)
    ActivatorDesigner.SplitMenu(FileScopePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324968))
    ' cellStyle6 gets a single setting: DockingPaneLoaderConditionTable with the nextVersion read
    ' through the type name FormCollectionPartitionSettings. That is a different member from the
    ' form's own nextVersion. Unlike styles 7 to 12, it gets no alignment.
    DockingPaneLoaderConditionTable.SplitMenu(cellStyle6, FormCollectionPartitionSettings.nextVersion)
    ' DomainTreeConditionTable attaches a column's cell style. Here cellStyle6 goes to the second
    ' column, after its one setting.
    DomainTreeConditionTable.SplitMenu(MenuItemTablePartitionSettings.SplitMenu(Me), cellStyle6)
    DomainAttributeConditionTable.SplitMenu(MenuItemTablePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76056))
    XmlFileEventArgsConditionTable.SplitMenu(MenuItemTablePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(333019))
    AssemblyOptionsConditionTable.SplitMenu(MenuItemTablePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324972) <> 0)
    ActivatorDesigner.SplitMenu(MenuItemTablePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324976))
    ' The third column (OutlineEventArgs) also gets an integer through
    ' ProcessSettingsConditionTable. Only four columns get it: this one, GroupList, ToolbarQueue
    ' and FileQueue.
    DomainAttributeConditionTable.SplitMenu(OutlineEventArgsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76065))
    ProcessSettingsConditionTable.SplitMenu(OutlineEventArgsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324980))
    XmlFileEventArgsConditionTable.SplitMenu(OutlineEventArgsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501144))
    AssemblyOptionsConditionTable.SplitMenu(OutlineEventArgsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324984) <> 0)
    ActivatorDesigner.SplitMenu(OutlineEventArgsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324988))
    ' The fourth column (MenuOptions) gets the base four settings only, with no ProcessSettings
    ' and no cell style.
    DomainAttributeConditionTable.SplitMenu(MenuOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76080))
    XmlFileEventArgsConditionTable.SplitMenu(MenuOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(333032))
    AssemblyOptionsConditionTable.SplitMenu(MenuOptionsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324992) <> 0)
    ActivatorDesigner.SplitMenu(MenuOptionsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(324996))
    ' GroupList and the following ToolbarQueue column get ProcessSettings but no ActivatorDesigner
    ' integer and no cell style. They are the only columns without an ActivatorDesigner value.
    DomainAttributeConditionTable.SplitMenu(GroupListPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76094))
    ProcessSettingsConditionTable.SplitMenu(GroupListPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325000))
    XmlFileEventArgsConditionTable.SplitMenu(GroupListPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(365289))
    AssemblyOptionsConditionTable.SplitMenu(GroupListPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325004) <> 0)
    DomainAttributeConditionTable.SplitMenu(ToolbarQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76137))
    ProcessSettingsConditionTable.SplitMenu(ToolbarQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325008))
    XmlFileEventArgsConditionTable.SplitMenu(ToolbarQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(225468))
    AssemblyOptionsConditionTable.SplitMenu(ToolbarQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325012) <> 0)
    ' cellStyle7 gets only an alignment before DomainTree attaches it to the FileQueue column.
    ' Styles 8, 9 and 10 follow the same one-setting pattern for their columns.
    ControlInvoker.SplitMenu(cellStyle7, CType(IconSet.SplitMenu(325016), DataGridViewContentAlignment))
    DomainTreeConditionTable.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), cellStyle7)
    DomainAttributeConditionTable.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(418449))
    ProcessSettingsConditionTable.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325020))
    XmlFileEventArgsConditionTable.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(223757))
    AssemblyOptionsConditionTable.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325024) <> 0)
    ActivatorDesigner.SplitMenu(FileQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325028))
    ' cellStyle8, alignment only, then attached to TreeNodeSet.
    ControlInvoker.SplitMenu(cellStyle8, CType(IconSet.SplitMenu(325032), DataGridViewContentAlignment))
    DomainTreeConditionTable.SplitMenu(TreeNodeSetPartitionSettings.SplitMenu(Me), cellStyle8)
    DomainAttributeConditionTable.SplitMenu(TreeNodeSetPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76192))
    XmlFileEventArgsConditionTable.SplitMenu(TreeNodeSetPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501163))
    AssemblyOptionsConditionTable.SplitMenu(TreeNodeSetPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325036) <> 0)
    ActivatorDesigner.SplitMenu(TreeNodeSetPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325040))
    ' cellStyle9, alignment only, then attached to StoreHelper.
    ControlInvoker.SplitMenu(cellStyle9, CType(IconSet.SplitMenu(325044), DataGridViewContentAlignment))
    DomainTreeConditionTable.SplitMenu(StoreHelperPartitionSettings.SplitMenu(Me), cellStyle9)
    DomainAttributeConditionTable.SplitMenu(StoreHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(406769))
    XmlFileEventArgsConditionTable.SplitMenu(StoreHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(356828))
    AssemblyOptionsConditionTable.SplitMenu(StoreHelperPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325048) <> 0)
    ActivatorDesigner.SplitMenu(StoreHelperPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325052))
    ' cellStyle10, alignment only, then attached to FormSite.
    ControlInvoker.SplitMenu(cellStyle10, CType(IconSet.SplitMenu(325056), DataGridViewContentAlignment))
    DomainTreeConditionTable.SplitMenu(FormSitePartitionSettings.SplitMenu(Me), cellStyle10)
    DomainAttributeConditionTable.SplitMenu(FormSitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(406786))
    XmlFileEventArgsConditionTable.SplitMenu(FormSitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(356850))
    AssemblyOptionsConditionTable.SplitMenu(FormSitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325060) <> 0)
    ActivatorDesigner.SplitMenu(FormSitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325064))
    ' cellStyle11 gets an alignment plus RegistryEventArgsConditionTable with
    ' NodeService.SplitMenu(356823) and DockingPaneLoaderConditionTable with
    ' NodeService.SplitMenu(8740). cellStyle12 repeats both NodeService arguments exactly and
    ' differs only in its IconSet alignment argument. DockingPaneLoader is the helper that gave
    ' cellStyle6 its FormCollection nextVersion, so the same slot takes a NodeService value here.
    ControlInvoker.SplitMenu(cellStyle11, CType(IconSet.SplitMenu(325068), DataGridViewContentAlignment))
    RegistryEventArgsConditionTable.SplitMenu(cellStyle11, NodeService.SplitMenu(356823))
    DockingPaneLoaderConditionTable.SplitMenu(cellStyle11, NodeService.SplitMenu(8740))
    ' cellStyle11 is attached to the AddinContext column only after all three of its settings.
    DomainTreeConditionTable.SplitMenu(AddinContextPartitionSettings.SplitMenu(Me), cellStyle11)
    DomainAttributeConditionTable.SplitMenu(AddinContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76384))
    XmlFileEventArgsConditionTable.SplitMenu(AddinContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(375333))
    AssemblyOptionsConditionTable.SplitMenu(AddinContextPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325072) <> 0)
    ActivatorDesigner.SplitMenu(AddinContextPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325076))
    ' cellStyle12 is configured like cellStyle11 and attached to ClientSite, the last column in
    ' columnArray.
    ControlInvoker.SplitMenu(cellStyle12, CType(IconSet.SplitMenu(325080), DataGridViewContentAlignment))
    RegistryEventArgsConditionTable.SplitMenu(cellStyle12, NodeService.SplitMenu(356823))
    DockingPaneLoaderConditionTable.SplitMenu(cellStyle12, NodeService.SplitMenu(8740))
    DomainTreeConditionTable.SplitMenu(ClientSitePartitionSettings.SplitMenu(Me), cellStyle12)
    DomainAttributeConditionTable.SplitMenu(ClientSitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(76432))
    XmlFileEventArgsConditionTable.SplitMenu(ClientSitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(375358))
    AssemblyOptionsConditionTable.SplitMenu(ClientSitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325084) <> 0)
    ActivatorDesigner.SplitMenu(ClientSitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325088))
    ' Start of four controls: StreamInfo, EditorResolver, ActionInfo and ImageInfo. Each gets
    ' ClientSerializer with a DatabaseQueue value, a Deployment value, an EditorConverter value, a
    ' Point, a NodeService value, a Size, a DeviceService integer, a PartitionScope NodeService
    ' value and a ContentAlignment. StreamInfo and EditorResolver are anchored and also get a
    ' MenuItemConverter flag. ActionInfo and ImageInfo are docked instead and get no such flag.
    ' NetworkAttribute receives all four further down.
    ProjectSettingsConditionTable.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325092), AnchorStyles))
    ClientSerializer.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    MethodHelper.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(325096)))
    ' OptionsDesigner.SplitMenu combines three IconSet integers into one value. The same
    ' three-argument shape feeds EditorConverter, StoreCollection, ClientSerializer, GroupStack,
    ' ToolboxList, RegistryType, OutlineSerializer, VectorContext, DriveDictionary and the form's
    ' ServerAttribute.
    EditorConverter.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(325100),
                                                        IconSet.SplitMenu(325104),
                                                        IconSet.SplitMenu(325108)))
    MenuItemCollection.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(325112), IconSet.SplitMenu(325116)))
    BuilderSerializer.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501176))
    FileConverter.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325120), IconSet.SplitMenu(325124)))
    DeviceService.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325128))
    PartitionScope.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501203))
    ContextCollection.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325132), ContentAlignment))
    ' The MenuItemConverter flag is set only on StreamInfo and EditorResolver, the two anchored
    ' controls of this group.
    MenuItemConverter.SplitMenu(StreamInfoPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325136) <> 0)
    ' EditorResolver gets the same thirteen operations as StreamInfo, in the same order, with its
    ' own arguments.
    ProjectSettingsConditionTable.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325140), AnchorStyles))
    ClientSerializer.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    MethodHelper.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(325144)))
    EditorConverter.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(325148),
                                                        IconSet.SplitMenu(325152),
                                                        IconSet.SplitMenu(325156)))
    MenuItemCollection.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(325160), IconSet.SplitMenu(325164)))
    BuilderSerializer.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501250))
    FileConverter.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325168), IconSet.SplitMenu(325172)))
    DeviceService.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325176))
    PartitionScope.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501277))
    ContextCollection.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325180), ContentAlignment))
    MenuItemConverter.SplitMenu(EditorResolverPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325184) <> 0)
    ' ActionInfo uses ConnectionToken with a DockStyle in place of an anchor. That is the only
    ' structural difference from the anchored pair apart from the missing MenuItemConverter flag.
    ClientSerializer.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    ConnectionToken.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325188), DockStyle))
    MethodHelper.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(325192)))
    EditorConverter.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(325196),
                                                        IconSet.SplitMenu(325200),
                                                        IconSet.SplitMenu(325204)))
    MenuItemCollection.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(325208), IconSet.SplitMenu(325212)))
    BuilderSerializer.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501326))
    FileConverter.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325216), IconSet.SplitMenu(325220)))
    DeviceService.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325224))
    PartitionScope.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501355))
    ContextCollection.SplitMenu(ActionInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325228), ContentAlignment))
    ' ImageInfo repeats ActionInfo's ten settings with its own arguments.
    ClientSerializer.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    ConnectionToken.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325232), DockStyle))
    MethodHelper.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(325236)))
    EditorConverter.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(325240),
                                                        IconSet.SplitMenu(325244),
                                                        IconSet.SplitMenu(325248)))
    MenuItemCollection.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(325252), IconSet.SplitMenu(325256)))
    BuilderSerializer.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501396))
    FileConverter.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325260), IconSet.SplitMenu(325264)))
    DeviceService.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325268))
    PartitionScope.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501425))
    ContextCollection.SplitMenu(ImageInfoPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325272), ContentAlignment))
    ' First tool strip, read with NetworkTypePartitionSettings.SplitMenu(Me). It gets a Deployment
    ' value, and then its item collection is filled from an array in one call.
    ' SymbolContextPartitionSettings creates the array sized by an IconSet value. The same factory
    ' builds the sub-item array and the second strip's array, and LineListConditionTable adds all
    ' three.
    FormSettingsConditionTable.SplitMenu(NetworkTypePartitionSettings.SplitMenu(Me),
                                         ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(325276)))
    Dim menuItems = ProjectContextConditionTable.SplitMenu(NetworkTypePartitionSettings.SplitMenu(Me))
    ' Fifteen items are stored into the array before the single hand-off. A new item needs a slot
    ' that the IconSet-sized array can hold. The last item, ClientOptions, is itself the parent of
    ' the thirteen-entry sub-list built further down.
    Dim menuItemArray = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(325280))
    menuItemArray(IconSet.SplitMenu(325284)) = DomainPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325288)) = WindowScopePartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325292)) = ProcessStackPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325296)) = PathDictionaryPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325300)) = DriveResolverPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325304)) = BookmarkManagerPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325308)) = AspectDictionaryPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325312)) = PageManagerPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325316)) = PluginScopePartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325320)) = AspectOptionsPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325324)) = ControlFactoryPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325328)) = GroupContextPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325332)) = AssemblyProviderPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325336)) = NetworkPartitionSettings.SplitMenu(Me)
    menuItemArray(IconSet.SplitMenu(325340)) = ClientOptionsPartitionSettings.SplitMenu(Me)
    LineListConditionTable.SplitMenu(menuItems, menuItemArray)
    ' This NodeService argument, 319549, is also used with BuilderSerializer for the second strip
    ' (GroupEditor). The AssistantProvider call sets a ToolStripRenderMode on the strip, followed
    ' by its Size.
    BuilderSerializer.SplitMenu(NetworkTypePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319549))
    AssistantProviderConditionTable.SplitMenu(NetworkTypePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325344), ToolStripRenderMode))
    FileConverter.SplitMenu(NetworkTypePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325348), IconSet.SplitMenu(325352)))
    ' Per-item settings, a group of five: a StoreCollection value from OptionsDesigner, an image
    ' through DriveStack, a NodeService value through ReferenceInfo, a Size through FileList and a
    ' NodeService value through ServerManager. The strip's items are configured after being added,
    ' so this order is not tied to the hand-off.
    StoreCollectionConditionTable.SplitMenu(DomainPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325356),
                                                                      IconSet.SplitMenu(325360),
                                                                      IconSet.SplitMenu(325364)))
    ' Domain, WindowScope and ProcessStack take their DriveStack image from resources, each with
    ' its own NodeService key. From PathDictionary onward, the items pass
    ' PcitureSerializerConditionTable.SplitMenu() instead.
    DriveStackConditionTable.SplitMenu(DomainPartitionSettings.SplitMenu(Me),
                                       ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(319584))))
    ReferenceInfoConditionTable.SplitMenu(DomainPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319631))
    FileListConditionTable.SplitMenu(DomainPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325368), IconSet.SplitMenu(325372)))
    ServerManagerConditionTable.SplitMenu(DomainPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319666))
    StoreCollectionConditionTable.SplitMenu(WindowScopePartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325376),
                                                                      IconSet.SplitMenu(325380),
                                                                      IconSet.SplitMenu(325384)))
    DriveStackConditionTable.SplitMenu(WindowScopePartitionSettings.SplitMenu(Me),
                                       ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(319679))))
    ReferenceInfoConditionTable.SplitMenu(WindowScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319730))
    FileListConditionTable.SplitMenu(WindowScopePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325388), IconSet.SplitMenu(325392)))
    ServerManagerConditionTable.SplitMenu(WindowScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319769))
    StoreCollectionConditionTable.SplitMenu(ProcessStackPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325396),
                                                                      IconSet.SplitMenu(325400),
                                                                      IconSet.SplitMenu(325404)))
    DriveStackConditionTable.SplitMenu(ProcessStackPartitionSettings.SplitMenu(Me),
                                       ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(319788))))
    ReferenceInfoConditionTable.SplitMenu(ProcessStackPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319843))
    FileListConditionTable.SplitMenu(ProcessStackPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325408), IconSet.SplitMenu(325412)))
    ServerManagerConditionTable.SplitMenu(ProcessStackPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319886))
    StoreCollectionConditionTable.SplitMenu(PathDictionaryPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325416),
                                                                      IconSet.SplitMenu(325420),
                                                                      IconSet.SplitMenu(325424)))
    ' PathDictionary is the first item whose DriveStack value comes from
    ' PcitureSerializerConditionTable rather than a resources lookup.
    DriveStackConditionTable.SplitMenu(PathDictionaryPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(PathDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319909))
    FileListConditionTable.SplitMenu(PathDictionaryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325428), IconSet.SplitMenu(325432)))
    ServerManagerConditionTable.SplitMenu(PathDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319944))
    ' DriveResolver gets only the ReferenceInfo and FileList pair, with no StoreCollection, image
    ' or ServerManager value. Network, FileHelper, DomainLayout, StreamHelper, XmlFileSerializer,
    ' AssemblyContext and DialogQueue get the same reduced pair.
    ReferenceInfoConditionTable.SplitMenu(DriveResolverPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(343667))
    FileListConditionTable.SplitMenu(DriveResolverPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325436), IconSet.SplitMenu(325440)))
    StoreCollectionConditionTable.SplitMenu(BookmarkManagerPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325444),
                                                                      IconSet.SplitMenu(325448),
                                                                      IconSet.SplitMenu(325452)))
    DriveStackConditionTable.SplitMenu(BookmarkManagerPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(BookmarkManagerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(433937))
    FileListConditionTable.SplitMenu(BookmarkManagerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325456), IconSet.SplitMenu(325460)))
    ' NodeService arguments are not unique to one call. This item's ServerManager argument
    ' (418823) reappears with StubTree for PackageEditor. Likewise, AspectDictionary's 319310
    ' reappears for AssemblySite, PageManager's 313004 for BitmapConverter, and PluginScope's
    ' 465120 for OutlineType.
    ServerManagerConditionTable.SplitMenu(BookmarkManagerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(418823))
    StoreCollectionConditionTable.SplitMenu(AspectDictionaryPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325464),
                                                                      IconSet.SplitMenu(325468),
                                                                      IconSet.SplitMenu(325472)))
    DriveStackConditionTable.SplitMenu(AspectDictionaryPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(AspectDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(320039))
    FileListConditionTable.SplitMenu(AspectDictionaryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325476), IconSet.SplitMenu(325480)))
    ServerManagerConditionTable.SplitMenu(AspectDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319310))
    StoreCollectionConditionTable.SplitMenu(PageManagerPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325484),
                                                                      IconSet.SplitMenu(325488),
                                                                      IconSet.SplitMenu(325492)))
    DriveStackConditionTable.SplitMenu(PageManagerPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(PageManagerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(343776))
    FileListConditionTable.SplitMenu(PageManagerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325496), IconSet.SplitMenu(325500)))
    ServerManagerConditionTable.SplitMenu(PageManagerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(313004))
    StoreCollectionConditionTable.SplitMenu(PluginScopePartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325504),
                                                                      IconSet.SplitMenu(325508),
                                                                      IconSet.SplitMenu(325512)))
    DriveStackConditionTable.SplitMenu(PluginScopePartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(PluginScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(465087))
    FileListConditionTable.SplitMenu(PluginScopePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325516), IconSet.SplitMenu(325520)))
    ServerManagerConditionTable.SplitMenu(PluginScopePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(465120))
    StoreCollectionConditionTable.SplitMenu(AspectOptionsPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325524),
                                                                      IconSet.SplitMenu(325528),
                                                                      IconSet.SplitMenu(325532)))
    DriveStackConditionTable.SplitMenu(AspectOptionsPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(AspectOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(343805))
    FileListConditionTable.SplitMenu(AspectOptionsPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325536), IconSet.SplitMenu(325540)))
    ServerManagerConditionTable.SplitMenu(AspectOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(343844))
    StoreCollectionConditionTable.SplitMenu(ControlFactoryPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325544),
                                                                      IconSet.SplitMenu(325548),
                                                                      IconSet.SplitMenu(325552)))
    DriveStackConditionTable.SplitMenu(ControlFactoryPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(ControlFactoryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501470))
    FileListConditionTable.SplitMenu(ControlFactoryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325556), IconSet.SplitMenu(325560)))
    ServerManagerConditionTable.SplitMenu(ControlFactoryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(320215))
    StoreCollectionConditionTable.SplitMenu(GroupContextPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325564),
                                                                      IconSet.SplitMenu(325568),
                                                                      IconSet.SplitMenu(325572)))
    DriveStackConditionTable.SplitMenu(GroupContextPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(GroupContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501515))
    FileListConditionTable.SplitMenu(GroupContextPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325576), IconSet.SplitMenu(325580)))
    ServerManagerConditionTable.SplitMenu(GroupContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501574))
    StoreCollectionConditionTable.SplitMenu(AssemblyProviderPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325584),
                                                                      IconSet.SplitMenu(325588),
                                                                      IconSet.SplitMenu(325592)))
    DriveStackConditionTable.SplitMenu(AssemblyProviderPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(AssemblyProviderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501615))
    FileListConditionTable.SplitMenu(AssemblyProviderPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325596), IconSet.SplitMenu(325600)))
    ServerManagerConditionTable.SplitMenu(AssemblyProviderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501662))
    ' Network gets only the reduced ReferenceInfo and FileList pair.
    ReferenceInfoConditionTable.SplitMenu(NetworkPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(323412))
    FileListConditionTable.SplitMenu(NetworkPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325604), IconSet.SplitMenu(325608)))
    ' The sub-item collection of ClientOptions comes from DirectoryTypeConditionTable, a different
    ' accessor from the ProjectContextConditionTable used for both strips. The array uses the same
    ' SymbolContextPartitionSettings factory and gets thirteen items before the single
    ' LineListConditionTable call.
    Dim subMenuItems = DirectoryTypeConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me))
    Dim subMenuItemArray = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(325612))
    subMenuItemArray(IconSet.SplitMenu(325616)) = DatabaseContextPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325620)) = CommandCollectionPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325624)) = FileHelperPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325628)) = OptionsContextPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325632)) = BitmapDictionaryPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325636)) = DomainLayoutPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325640)) = DiskLoaderPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325644)) = FormDesignerPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325648)) = StreamHelperPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325652)) = DeviceOptionsPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325656)) = PluginSetPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325660)) = XmlFileSerializerPartitionSettings.SplitMenu(Me)
    subMenuItemArray(IconSet.SplitMenu(325664)) = GroupEventArgsPartitionSettings.SplitMenu(Me)
    LineListConditionTable.SplitMenu(subMenuItems, subMenuItemArray)
    ' ClientOptions gets its own five settings only after its sub-items are attached. Attaching
    ' therefore does not wait for the parent's configuration.
    StoreCollectionConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325668),
                                                                      IconSet.SplitMenu(325672),
                                                                      IconSet.SplitMenu(325676)))
    DriveStackConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(321513))
    FileListConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325680), IconSet.SplitMenu(325684)))
    ServerManagerConditionTable.SplitMenu(ClientOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(321548))
    ' The sub-items with the fuller setup get StoreCollection, ReferenceInfo, FileList and
    ' ServerManager but never a DriveStack image, unlike most top-level items.
    StoreCollectionConditionTable.SplitMenu(DatabaseContextPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325688),
                                                                      IconSet.SplitMenu(325692),
                                                                      IconSet.SplitMenu(325696)))
    ReferenceInfoConditionTable.SplitMenu(DatabaseContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459179))
    FileListConditionTable.SplitMenu(DatabaseContextPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325700), IconSet.SplitMenu(325704)))
    ServerManagerConditionTable.SplitMenu(DatabaseContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459244))
    StoreCollectionConditionTable.SplitMenu(CommandCollectionPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325708),
                                                                      IconSet.SplitMenu(325712),
                                                                      IconSet.SplitMenu(325716)))
    ReferenceInfoConditionTable.SplitMenu(CommandCollectionPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459279))
    FileListConditionTable.SplitMenu(CommandCollectionPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325720), IconSet.SplitMenu(325724)))
    ServerManagerConditionTable.SplitMenu(CommandCollectionPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459342))
    ' FileHelper gets only the reduced pair; DomainLayout, StreamHelper and XmlFileSerializer
    ' below are the same.
    ReferenceInfoConditionTable.SplitMenu(FileHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319957))
    FileListConditionTable.SplitMenu(FileHelperPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325728), IconSet.SplitMenu(325732)))
    StoreCollectionConditionTable.SplitMenu(OptionsContextPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325736),
                                                                      IconSet.SplitMenu(325740),
                                                                      IconSet.SplitMenu(325744)))
    ReferenceInfoConditionTable.SplitMenu(OptionsContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459375))
    FileListConditionTable.SplitMenu(OptionsContextPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325748), IconSet.SplitMenu(325752)))
    ServerManagerConditionTable.SplitMenu(OptionsContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459438))
    StoreCollectionConditionTable.SplitMenu(BitmapDictionaryPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325756),
                                                                      IconSet.SplitMenu(325760),
                                                                      IconSet.SplitMenu(325764)))
    ReferenceInfoConditionTable.SplitMenu(BitmapDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459471))
    FileListConditionTable.SplitMenu(BitmapDictionaryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325768), IconSet.SplitMenu(325772)))
    ServerManagerConditionTable.SplitMenu(BitmapDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(459532))
    ReferenceInfoConditionTable.SplitMenu(DomainLayoutPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(320119))
    FileListConditionTable.SplitMenu(DomainLayoutPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325776), IconSet.SplitMenu(325780)))
    StoreCollectionConditionTable.SplitMenu(DiskLoaderPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325784),
                                                                      IconSet.SplitMenu(325788),
                                                                      IconSet.SplitMenu(325792)))
    ReferenceInfoConditionTable.SplitMenu(DiskLoaderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344518))
    FileListConditionTable.SplitMenu(DiskLoaderPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325796), IconSet.SplitMenu(325800)))
    ServerManagerConditionTable.SplitMenu(DiskLoaderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344595))
    StoreCollectionConditionTable.SplitMenu(FormDesignerPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325804),
                                                                      IconSet.SplitMenu(325808),
                                                                      IconSet.SplitMenu(325812)))
    ReferenceInfoConditionTable.SplitMenu(FormDesignerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344642))
    FileListConditionTable.SplitMenu(FormDesignerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325816), IconSet.SplitMenu(325820)))
    ServerManagerConditionTable.SplitMenu(FormDesignerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344719))
    ReferenceInfoConditionTable.SplitMenu(StreamHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(321823))
    FileListConditionTable.SplitMenu(StreamHelperPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325824), IconSet.SplitMenu(325828)))
    StoreCollectionConditionTable.SplitMenu(DeviceOptionsPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325832),
                                                                      IconSet.SplitMenu(325836),
                                                                      IconSet.SplitMenu(325840)))
    ReferenceInfoConditionTable.SplitMenu(DeviceOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344766))
    FileListConditionTable.SplitMenu(DeviceOptionsPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325844), IconSet.SplitMenu(325848)))
    ServerManagerConditionTable.SplitMenu(DeviceOptionsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344823))
    StoreCollectionConditionTable.SplitMenu(PluginSetPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325852),
                                                                      IconSet.SplitMenu(325856),
                                                                      IconSet.SplitMenu(325860)))
    ReferenceInfoConditionTable.SplitMenu(PluginSetPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344854))
    FileListConditionTable.SplitMenu(PluginSetPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325864), IconSet.SplitMenu(325868)))
    ServerManagerConditionTable.SplitMenu(PluginSetPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344911))
    ReferenceInfoConditionTable.SplitMenu(XmlFileSerializerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(322118))
    FileListConditionTable.SplitMenu(XmlFileSerializerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325872), IconSet.SplitMenu(325876)))
    StoreCollectionConditionTable.SplitMenu(GroupEventArgsPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(325880),
                                                                      IconSet.SplitMenu(325884),
                                                                      IconSet.SplitMenu(325888)))
    ReferenceInfoConditionTable.SplitMenu(GroupEventArgsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(323042))
    FileListConditionTable.SplitMenu(GroupEventArgsPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325892), IconSet.SplitMenu(325896)))
    ServerManagerConditionTable.SplitMenu(GroupEventArgsPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(323091))
    ' PaneFactory is a container. It is the only one here whose ClientSerializer value comes from
    ' OptionsDesigner rather than DatabaseQueue, and it gets an ImageLayout. It then receives nine
    ' children through ImageService.SplitMenu(PaneFactory), which returns that container's child
    ' collection. Several of these children are configured only further down, so adding them
    ' before their settings is the order this method relies on.
    ClientSerializer.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me),
                               OptionsDesigner.SplitMenu(IconSet.SplitMenu(325900),
                                                         IconSet.SplitMenu(325904),
                                                         IconSet.SplitMenu(325908)))
    DirectoryTree.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325912), ImageLayout))
    ' Children are added in this order: GroupSerializer, DirectoryScopeToolboxLayout,
    ' ToolbarDesigner, BuilderResolver, ActionInvoker, MenuItemToken, ToolboxFactory,
    ' ResourceHelper, PartitionSerializer. Reordering these calls changes the order in which
    ' PaneFactory receives them.
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          GroupSerializerPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          DirectoryScopeToolboxLayout.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          ToolbarDesignerPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          BuilderResolverPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          ActionInvokerPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          MenuItemTokenPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          ToolboxFactoryPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)),
                          ResourceHelperPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me)), PartitionSerializerPartitionSettings.SplitMenu(Me))
    ' PaneFactory's own placement: a DockStyle, a Point, a NodeService value (314388), a Size and
    ' a DeviceService integer.
    ConnectionToken.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(325916), DockStyle))
    MenuItemCollection.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(325920), IconSet.SplitMenu(325924)))
    BuilderSerializer.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(314388))
    FileConverter.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(325928), IconSet.SplitMenu(325932)))
    DeviceService.SplitMenu(PaneFactoryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(325936))
    ' Control group with fourteen settings each, applied to DirectoryScope, BuilderResolver,
    ' ToolboxFactory and PartitionSerializer. Each gets an ImageLayout, a MemoryHelper value, a
    ' DockStyle, and three settings on the sub-object from PaneOptions.SplitMenu. It also gets a
    ' FlatStyle, an image from resources, a Point, a NodeService value, a Size, an integer, a
    ' LineInvoker flag, registration through ControlScope and a FunctionManager flag.
    DirectoryTree.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(325940), ImageLayout))
    ImageQueue.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu())
    ConnectionToken.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(325944), DockStyle))
    ' PaneOptions.SplitMenu(control) is read three times. ConfigList, OutlineSerializer and
    ' RegistryType act on that sub-object, not on the control itself.
    ConfigListConditionTable.SplitMenu(PaneOptions.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(325948))
    OutlineSerializerConditionTable.SplitMenu(PaneOptions.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me)),
                                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(325952),
                                                                        IconSet.SplitMenu(325956),
                                                                        IconSet.SplitMenu(325960)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(325964),
                                                     IconSet.SplitMenu(325968),
                                                     IconSet.SplitMenu(325972)))
    ToolboxEventArgs.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), CType(IconSet.SplitMenu(325976), FlatStyle))
    ' ComponentToken takes an image from resources keyed by a NodeService value, the same lookup
    ' the strip items use through DriveStack.
    ComponentToken.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(318195))))
    MenuItemCollection.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(325980), IconSet.SplitMenu(325984)))
    BuilderSerializer.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(318230))
    FileConverter.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(325988), IconSet.SplitMenu(325992)))
    DeviceService.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(325996))
    LineInvokerConditionTable.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(326000) <> 0)
    ' ControlScope links the control to the object from
    ' TextFileTreePartitionSettings.SplitMenu(Me), with a NodeService value. Eleven controls are
    ' registered this way: these four, the six anchored controls, and GroupSerializer.
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), DirectoryScopeToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(418577))
    FunctionManager.SplitMenu(DirectoryScopeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(326004) <> 0)
    ' BuilderResolver repeats DirectoryScope's fourteen settings with its own arguments.
    DirectoryTree.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326008), ImageLayout))
    ImageQueue.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ConnectionToken.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326012), DockStyle))
    ConfigListConditionTable.SplitMenu(PaneOptions.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me)), IconSet.SplitMenu(326016))
    OutlineSerializerConditionTable.SplitMenu(PaneOptions.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me)),
                                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326020),
                                                                        IconSet.SplitMenu(326024),
                                                                        IconSet.SplitMenu(326028)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326032),
                                                     IconSet.SplitMenu(326036),
                                                     IconSet.SplitMenu(326040)))
    ToolboxEventArgs.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326044), FlatStyle))
    ComponentToken.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(318367))))
    MenuItemCollection.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326048), IconSet.SplitMenu(326052)))
    BuilderSerializer.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318414))
    FileConverter.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326056), IconSet.SplitMenu(326060)))
    DeviceService.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326064))
    LineInvokerConditionTable.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326068) <> 0)
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), BuilderResolverPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(418460))
    FunctionManager.SplitMenu(BuilderResolverPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326072) <> 0)
    ' MenuItemToken differs from the surrounding group. Its MethodHelper value comes from
    ' ActionManager.SplitMenu, which takes the usual NodeService(74561) and ebf pair plus a
    ' FontStyle converted from an IconSet integer. Its EditorConverter value is
    ' EditorTable.SplitMenu() rather than an OptionsDesigner value. It gets no anchor or dock and
    ' no ControlScope registration.
    ClientSerializer.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    MethodHelper.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), ActionManager.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326076), CType(IconSet.SplitMenu(326080), FontStyle)))
    EditorConverter.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), EditorTable.SplitMenu())
    MenuItemCollection.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326084), IconSet.SplitMenu(326088)))
    BuilderSerializer.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(313656))
    FileConverter.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326092), IconSet.SplitMenu(326096)))
    DeviceService.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326100))
    PartitionScope.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501689))
    ContextCollection.SplitMenu(MenuItemTokenPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326104), ContentAlignment))
    ' ToolboxFactory gets the same fourteen settings as DirectoryScope.
    DirectoryTree.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326108), ImageLayout))
    ImageQueue.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ConnectionToken.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326112), DockStyle))
    ConfigListConditionTable.SplitMenu(PaneOptions.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me)), IconSet.SplitMenu(326116))
    OutlineSerializerConditionTable.SplitMenu(PaneOptions.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me)),
                                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326120),
                                                                        IconSet.SplitMenu(326124),
                                                                        IconSet.SplitMenu(326128)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326132),
                                                     IconSet.SplitMenu(326136),
                                                     IconSet.SplitMenu(326140)))
    ToolboxEventArgs.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326144), FlatStyle))
    ComponentToken.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(318597))))
    MenuItemCollection.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326148), IconSet.SplitMenu(326152)))
    BuilderSerializer.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318630))
    FileConverter.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326156), IconSet.SplitMenu(326160)))
    DeviceService.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326164))
    LineInvokerConditionTable.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326168) <> 0)
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), ToolboxFactoryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(356296))
    FunctionManager.SplitMenu(ToolboxFactoryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326172) <> 0)
    ' PartitionSerializer gets the same fourteen settings as DirectoryScope.
    DirectoryTree.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326176), ImageLayout))
    ImageQueue.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ConnectionToken.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326180), DockStyle))
    ConfigListConditionTable.SplitMenu(PaneOptions.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me)), IconSet.SplitMenu(326184))
    OutlineSerializerConditionTable.SplitMenu(PaneOptions.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me)),
                                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326188),
                                                                        IconSet.SplitMenu(326192),
                                                                        IconSet.SplitMenu(326196)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326200),
                                                     IconSet.SplitMenu(326204),
                                                     IconSet.SplitMenu(326208)))
    ToolboxEventArgs.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326212), FlatStyle))
    ComponentToken.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(318787))))
    MenuItemCollection.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326216), IconSet.SplitMenu(326220)))
    BuilderSerializer.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318816))
    FileConverter.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326224), IconSet.SplitMenu(326228)))
    DeviceService.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326232))
    LineInvokerConditionTable.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326236) <> 0)
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), PartitionSerializerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318833))
    FunctionManager.SplitMenu(PartitionSerializerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326240) <> 0)
    ' Start of six anchored controls: IconDictionary, PackageEditor, AssemblySite,
    ' BitmapConverter, OutlineType and ActionQueue. Each gets nineteen settings, including a
    ' GroupStack value, a MemoryHelper value, two settings on its PaneOptions sub-object and a
    ' FlatStyle. They also get Deployment and EditorConverter values, an image, two
    ' ContentAlignments (FormList and DockingPaneConverter), a StubTree NodeService value,
    ' ControlScope registration and a FunctionManager flag. These six are added straight to the
    ' form later.
    ProjectSettingsConditionTable.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326244), AnchorStyles))
    GroupStack.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326248),
                                                   IconSet.SplitMenu(326252),
                                                   IconSet.SplitMenu(326256)))
    ImageQueue.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ' Here the PaneOptions sub-object gets ToolboxList instead of ConfigList and
    ' OutlineSerializer. Only two settings go to the sub-object for this group.
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326260),
                                                    IconSet.SplitMenu(326264),
                                                    IconSet.SplitMenu(326268)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326272),
                                                     IconSet.SplitMenu(326276),
                                                     IconSet.SplitMenu(326280)))
    ToolboxEventArgs.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326284), FlatStyle))
    MethodHelper.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326288)))
    EditorConverter.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326292),
                                                        IconSet.SplitMenu(326296),
                                                        IconSet.SplitMenu(326300)))
    ComponentToken.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(501730))))
    ' Two separate ContentAlignments are set: FormList here and DockingPaneConverter after
    ' StubTree. Each has its own IconSet argument.
    FormList.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326304), ContentAlignment))
    MenuItemCollection.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326308), IconSet.SplitMenu(326312)))
    BuilderSerializer.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501763))
    FileConverter.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326316), IconSet.SplitMenu(326320)))
    DeviceService.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326324))
    StubTree.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501784))
    DockingPaneConverter.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326328), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), IconDictionaryPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501805))
    FunctionManager.SplitMenu(IconDictionaryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326332) <> 0)
    ' PackageEditor gets the same nineteen settings as IconDictionary.
    ProjectSettingsConditionTable.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326336), AnchorStyles))
    GroupStack.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326340),
                                                   IconSet.SplitMenu(326344),
                                                   IconSet.SplitMenu(326348)))
    ImageQueue.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326352),
                                                    IconSet.SplitMenu(326356),
                                                    IconSet.SplitMenu(326360)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326364),
                                                     IconSet.SplitMenu(326368),
                                                     IconSet.SplitMenu(326372)))
    ToolboxEventArgs.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326376), FlatStyle))
    MethodHelper.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326380)))
    EditorConverter.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326384),
                                                        IconSet.SplitMenu(326388),
                                                        IconSet.SplitMenu(326392)))
    ComponentToken.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(319173))))
    FormList.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326396), ContentAlignment))
    MenuItemCollection.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326400), IconSet.SplitMenu(326404)))
    BuilderSerializer.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319202))
    FileConverter.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326408), IconSet.SplitMenu(326412)))
    DeviceService.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326416))
    StubTree.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(418823))
    DockingPaneConverter.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326420), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), PackageEditorPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(333261))
    FunctionManager.SplitMenu(PackageEditorPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326424) <> 0)
    ' AssemblySite gets the same nineteen settings as IconDictionary.
    ProjectSettingsConditionTable.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326428), AnchorStyles))
    GroupStack.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326432),
                                                   IconSet.SplitMenu(326436),
                                                   IconSet.SplitMenu(326440)))
    ImageQueue.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326444),
                                                    IconSet.SplitMenu(326448),
                                                    IconSet.SplitMenu(326452)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326456),
                                                     IconSet.SplitMenu(326460),
                                                     IconSet.SplitMenu(326464)))
    ToolboxEventArgs.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326468), FlatStyle))
    MethodHelper.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326472)))
    EditorConverter.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326476),
                                                        IconSet.SplitMenu(326480),
                                                        IconSet.SplitMenu(326484)))
    ' AssemblySite is the only control in this group whose ComponentToken image comes from
    ' MethodSiteConditionTable.SplitMenu() instead of a resources lookup.
    ComponentToken.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), MethodSiteConditionTable.SplitMenu())
    FormList.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326488), ContentAlignment))
    MenuItemCollection.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326492), IconSet.SplitMenu(326496)))
    BuilderSerializer.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319289))
    FileConverter.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326500), IconSet.SplitMenu(326504)))
    DeviceService.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326508))
    StubTree.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319310))
    DockingPaneConverter.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326512), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), AssemblySitePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(501941))
    FunctionManager.SplitMenu(AssemblySitePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326516) <> 0)
    ' BitmapConverter gets the same nineteen settings as IconDictionary.
    ProjectSettingsConditionTable.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326520), AnchorStyles))
    GroupStack.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326524),
                                                   IconSet.SplitMenu(326528),
                                                   IconSet.SplitMenu(326532)))
    ImageQueue.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326536),
                                                    IconSet.SplitMenu(326540),
                                                    IconSet.SplitMenu(326544)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326548),
                                                     IconSet.SplitMenu(326552),
                                                     IconSet.SplitMenu(326556)))
    ToolboxEventArgs.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326560), FlatStyle))
    MethodHelper.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326564)))
    EditorConverter.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326568),
                                                        IconSet.SplitMenu(326572),
                                                        IconSet.SplitMenu(326576)))
    ComponentToken.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(319418))))
    FormList.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326580), ContentAlignment))
    MenuItemCollection.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326584), IconSet.SplitMenu(326588)))
    BuilderSerializer.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319445))
    FileConverter.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326592), IconSet.SplitMenu(326596)))
    DeviceService.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326600))
    StubTree.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(313004))
    DockingPaneConverter.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326604), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), BitmapConverterPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(502020))
    FunctionManager.SplitMenu(BitmapConverterPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326608) <> 0)
    ' OutlineType gets the same nineteen settings as IconDictionary.
    ProjectSettingsConditionTable.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326612), AnchorStyles))
    GroupStack.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326616),
                                                   IconSet.SplitMenu(326620),
                                                   IconSet.SplitMenu(326624)))
    ImageQueue.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326628),
                                                    IconSet.SplitMenu(326632),
                                                    IconSet.SplitMenu(326636)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326640),
                                                     IconSet.SplitMenu(326644),
                                                     IconSet.SplitMenu(326648)))
    ToolboxEventArgs.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326652), FlatStyle))
    MethodHelper.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326656)))
    EditorConverter.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326660),
                                                        IconSet.SplitMenu(326664),
                                                        IconSet.SplitMenu(326668)))
    ComponentToken.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(466284))))
    FormList.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326672), ContentAlignment))
    MenuItemCollection.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326676), IconSet.SplitMenu(326680)))
    BuilderSerializer.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(466315))
    FileConverter.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326684), IconSet.SplitMenu(326688)))
    DeviceService.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326692))
    StubTree.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(465120))
    DockingPaneConverter.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326696), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), OutlineTypePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(502101))
    FunctionManager.SplitMenu(OutlineTypePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326700) <> 0)
    ' ActionQueue gets the same nineteen settings as IconDictionary.
    ProjectSettingsConditionTable.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326704), AnchorStyles))
    GroupStack.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me),
                         OptionsDesigner.SplitMenu(IconSet.SplitMenu(326708),
                                                   IconSet.SplitMenu(326712),
                                                   IconSet.SplitMenu(326716)))
    ImageQueue.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), MemoryHelper.SplitMenu())
    ToolboxList.SplitMenu(PaneOptions.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me)),
                          OptionsDesigner.SplitMenu(IconSet.SplitMenu(326720),
                                                    IconSet.SplitMenu(326724),
                                                    IconSet.SplitMenu(326728)))
    RegistryType.SplitMenu(PaneOptions.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me)),
                           OptionsDesigner.SplitMenu(IconSet.SplitMenu(326732),
                                                     IconSet.SplitMenu(326736),
                                                     IconSet.SplitMenu(326740)))
    ToolboxEventArgs.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326744), FlatStyle))
    MethodHelper.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326748)))
    EditorConverter.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(326752),
                                                        IconSet.SplitMenu(326756),
                                                        IconSet.SplitMenu(326760)))
    ComponentToken.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(466117))))
    FormList.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326764), ContentAlignment))
    MenuItemCollection.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326768), IconSet.SplitMenu(326772)))
    BuilderSerializer.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(466160))
    FileConverter.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326776), IconSet.SplitMenu(326780)))
    DeviceService.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326784))
    StubTree.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(465023))
    DockingPaneConverter.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326788), ContentAlignment))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), ActionQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(502208))
    FunctionManager.SplitMenu(ActionQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326792) <> 0)
    ' Second tool strip, GroupEditor, built like the first one. It gets a Deployment value, then a
    ' SymbolContextPartitionSettings array of six items handed over through
    ' LineListConditionTable. The same BuilderSerializer argument (319549), a render mode and a
    ' Size follow.
    FormSettingsConditionTable.SplitMenu(GroupEditorPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(326796)))
    Dim groupMenuItems = ProjectContextConditionTable.SplitMenu(GroupEditorPartitionSettings.SplitMenu(Me))
    Dim groupMenuItemArray = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(326800))
    groupMenuItemArray(IconSet.SplitMenu(326804)) = ConditionListPartitionSettings.SplitMenu(Me)
    groupMenuItemArray(IconSet.SplitMenu(326808)) = TemplateTreePartitionSettings.SplitMenu(Me)
    groupMenuItemArray(IconSet.SplitMenu(326812)) = AssemblyContextPartitionSettings.SplitMenu(Me)
    groupMenuItemArray(IconSet.SplitMenu(326816)) = DialogQueuePartitionSettings.SplitMenu(Me)
    groupMenuItemArray(IconSet.SplitMenu(326820)) = NetworkStreamPartitionSettings.SplitMenu(Me)
    groupMenuItemArray(IconSet.SplitMenu(326824)) = SymbolAttributePartitionSettings.SplitMenu(Me)
    LineListConditionTable.SplitMenu(groupMenuItems, groupMenuItemArray)
    BuilderSerializer.SplitMenu(GroupEditorPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(319549))
    AssistantProviderConditionTable.SplitMenu(GroupEditorPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326828), ToolStripRenderMode))
    FileConverter.SplitMenu(GroupEditorPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326832), IconSet.SplitMenu(326836)))
    ' The first two items, ConditionList and TemplateTree, take their DriveStack image from
    ' resources. NetworkStream and SymbolAttribute use PcitureSerializerConditionTable.SplitMenu()
    ' instead, as in the first strip.
    StoreCollectionConditionTable.SplitMenu(ConditionListPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(326840),
                                                                      IconSet.SplitMenu(326844),
                                                                      IconSet.SplitMenu(326848)))
    DriveStackConditionTable.SplitMenu(ConditionListPartitionSettings.SplitMenu(Me),
                                       ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(414994))))
    ReferenceInfoConditionTable.SplitMenu(ConditionListPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415045))
    FileListConditionTable.SplitMenu(ConditionListPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326852), IconSet.SplitMenu(326856)))
    ServerManagerConditionTable.SplitMenu(ConditionListPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415084))
    StoreCollectionConditionTable.SplitMenu(TemplateTreePartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(326860),
                                                                      IconSet.SplitMenu(326864),
                                                                      IconSet.SplitMenu(326868)))
    DriveStackConditionTable.SplitMenu(TemplateTreePartitionSettings.SplitMenu(Me),
                                       ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(resources, NodeService.SplitMenu(415137))))
    ReferenceInfoConditionTable.SplitMenu(TemplateTreePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415190))
    FileListConditionTable.SplitMenu(TemplateTreePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326872), IconSet.SplitMenu(326876)))
    ServerManagerConditionTable.SplitMenu(TemplateTreePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415231))
    ' AssemblyContext and DialogQueue get only the reduced ReferenceInfo and FileList pair.
    ReferenceInfoConditionTable.SplitMenu(AssemblyContextPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(322401))
    FileListConditionTable.SplitMenu(AssemblyContextPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326880), IconSet.SplitMenu(326884)))
    ReferenceInfoConditionTable.SplitMenu(DialogQueuePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(344092))
    FileListConditionTable.SplitMenu(DialogQueuePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326888), IconSet.SplitMenu(326892)))
    StoreCollectionConditionTable.SplitMenu(NetworkStreamPartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(326896),
                                                                      IconSet.SplitMenu(326900),
                                                                      IconSet.SplitMenu(326904)))
    DriveStackConditionTable.SplitMenu(NetworkStreamPartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(NetworkStreamPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415284))
    FileListConditionTable.SplitMenu(NetworkStreamPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326908), IconSet.SplitMenu(326912)))
    ServerManagerConditionTable.SplitMenu(NetworkStreamPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415331))
    StoreCollectionConditionTable.SplitMenu(SymbolAttributePartitionSettings.SplitMenu(Me),
                                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(326916),
                                                                      IconSet.SplitMenu(326920),
                                                                      IconSet.SplitMenu(326924)))
    DriveStackConditionTable.SplitMenu(SymbolAttributePartitionSettings.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu())
    ReferenceInfoConditionTable.SplitMenu(SymbolAttributePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415384))
    FileListConditionTable.SplitMenu(SymbolAttributePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326928), IconSet.SplitMenu(326932)))
    ServerManagerConditionTable.SplitMenu(SymbolAttributePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(415429))
    ' Four settings on the TextFileTree object that ControlScope links controls to. ControlScope
    ' registrations appear both before these settings and after them (GroupSerializer's), so the
    ' code does not require all registrations to precede them.
    XmlFileStream.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326936))
    FileStack.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326940))
    AssistantSet.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326944) <> 0)
    FunctionSite.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326948))
    ' NetworkAttribute container. It gets ClientSerializer with an OptionsDesigner value and a
    ' BorderStyle. It then receives ActionInfo, ImageInfo, EditorResolver and StreamInfo, the
    ' reverse of the order in which those four were configured. Changing the order of these
    ' additions changes the order in which the container receives them.
    ClientSerializer.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me),
                               OptionsDesigner.SplitMenu(IconSet.SplitMenu(326952),
                                                         IconSet.SplitMenu(326956),
                                                         IconSet.SplitMenu(326960)))
    ContextProviderConditionTable.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326964), BorderStyle))
    FileInvoker.SplitMenu(ImageService.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me)),
                          ActionInfoPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me)),
                          ImageInfoPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me)),
                          EditorResolverPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me)),
                          StreamInfoPartitionSettings.SplitMenu(Me))
    ' NetworkAttribute's own placement: a DockStyle, a Point, a NodeService value, a Size and an
    ' integer.
    ConnectionToken.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326968), DockStyle))
    MenuItemCollection.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(326972), IconSet.SplitMenu(326976)))
    BuilderSerializer.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), NodeService.SplitMenu(317592))
    FileConverter.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(326980), IconSet.SplitMenu(326984)))
    DeviceService.SplitMenu(NetworkAttributePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(326988))
    ' GroupSerializer, one of PaneFactory's children. It is anchored and gets VectorContext and
    ' DriveDictionary values built by OptionsDesigner, plus a Deployment value. It also gets a
    ' flag through ConnectionManager.ClearContext, its placement settings and ControlScope
    ' registration.
    ProjectSettingsConditionTable.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(326992), AnchorStyles))
    VectorContext.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me),
                            OptionsDesigner.SplitMenu(IconSet.SplitMenu(326996),
                                                      IconSet.SplitMenu(327000),
                                                      IconSet.SplitMenu(327004)))
    MethodHelper.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(327008)))
    DriveDictionary.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me),
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(327012),
                                                        IconSet.SplitMenu(327016),
                                                        IconSet.SplitMenu(327020)))
    ConnectionManager.ClearContext(GroupSerializerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327024) <> 0)
    MenuItemCollection.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(327028), IconSet.SplitMenu(327032)))
    BuilderSerializer.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318034))
    FileConverter.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(327036), IconSet.SplitMenu(327040)))
    DeviceService.SplitMenu(GroupSerializerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327044))
    ControlScope.SplitMenu(TextFileTreePartitionSettings.SplitMenu(Me), GroupSerializerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(418689))
    ' Three panel items, ToolbarDesigner, ActionInvoker and ResourceHelper, each go through the
    ' same fifteen operations in the same order. They start with a DatabaseQueue value and Colors
    ' from ViewProviderPartitionSettings. All three take Image from the one member
    ' DiskInvokerPartitionSettings.nextVersion, read through the type name. Their Deployment
    ' values use NodeService.SplitMenu(317637), not 74561.
    TreeNodeSettingsConditionTable.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    ToolbarDesignerPartitionSettings.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(327048))
    ToolbarDesignerPartitionSettings.SplitMenu(Me).Caption = ""
    ConnectionToken.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(327052), DockStyle))
    AssemblyQueueConditionTable.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(327056)))
    ToolbarDesignerPartitionSettings.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
    MenuItemCollection.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(327060), IconSet.SplitMenu(327064)))
    BuilderSerializer.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318344))
    ' The DirectCast binds this assignment to the AddPage member visible on AspectConverter and
    ' gives it a flag. The next line has no cast, so it binds to the AddPage visible on the
    ' returned object's own type and gives it an Orientation. Where that type shadows
    ' AspectConverter's member, the two lines set different members. Removing the cast would then
    ' retarget this line.
    DirectCast(ToolbarDesignerPartitionSettings.SplitMenu(Me), AspectConverter).AddPage = (IconSet.SplitMenu(327068) <> 0)
    ToolbarDesignerPartitionSettings.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(327072), Orientation)
    ToolbarDesignerPartitionSettings.SplitMenu(Me).LineColor = EditorTable.SplitMenu()
    FileConverter.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(327076), IconSet.SplitMenu(327080)))
    DeviceService.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327084))
    ' ResourceStreamConditionTable gets the same NodeService argument (318344) as this item's
    ' BuilderSerializer call. ActionInvoker and ResourceHelper each pair their own argument the
    ' same way.
    ResourceStreamConditionTable.SplitMenu(ToolbarDesignerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318344))
    ' ResolveMenu, a flag, is the last setting of each panel item.
    ToolbarDesignerPartitionSettings.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(327088) <> 0)
    ' ActionInvoker gets the same fifteen operations as ToolbarDesigner.
    TreeNodeSettingsConditionTable.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    ActionInvokerPartitionSettings.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(327092))
    ActionInvokerPartitionSettings.SplitMenu(Me).Caption = ""
    ConnectionToken.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(327096), DockStyle))
    AssemblyQueueConditionTable.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(327100)))
    ActionInvokerPartitionSettings.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
    MenuItemCollection.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(327104), IconSet.SplitMenu(327108)))
    BuilderSerializer.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318574))
    DirectCast(ActionInvokerPartitionSettings.SplitMenu(Me), AspectConverter).AddPage = (IconSet.SplitMenu(327112) <> 0)
    ActionInvokerPartitionSettings.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(327116), Orientation)
    ActionInvokerPartitionSettings.SplitMenu(Me).LineColor = EditorTable.SplitMenu()
    FileConverter.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(327120), IconSet.SplitMenu(327124)))
    DeviceService.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327128))
    ResourceStreamConditionTable.SplitMenu(ActionInvokerPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318574))
    ActionInvokerPartitionSettings.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(327132) <> 0)
    ' ResourceHelper gets the same fifteen operations as ToolbarDesigner.
    TreeNodeSettingsConditionTable.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), DatabaseQueue.SplitMenu())
    ResourceHelperPartitionSettings.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(327136))
    ResourceHelperPartitionSettings.SplitMenu(Me).Caption = ""
    ConnectionToken.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), CType(IconSet.SplitMenu(327140), DockStyle))
    AssemblyQueueConditionTable.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(327144)))
    ResourceHelperPartitionSettings.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
    MenuItemCollection.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), New Point(IconSet.SplitMenu(327148), IconSet.SplitMenu(327152)))
    BuilderSerializer.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318764))
    DirectCast(ResourceHelperPartitionSettings.SplitMenu(Me), AspectConverter).AddPage = (IconSet.SplitMenu(327156) <> 0)
    ResourceHelperPartitionSettings.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(327160), Orientation)
    ResourceHelperPartitionSettings.SplitMenu(Me).LineColor = EditorTable.SplitMenu()
    FileConverter.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), New Size(IconSet.SplitMenu(327164), IconSet.SplitMenu(327168)))
    DeviceService.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327172))
    ResourceStreamConditionTable.SplitMenu(ResourceHelperPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(318764))
    ResourceHelperPartitionSettings.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(327176) <> 0)
    ' Start of the form-level settings. ActivitySet.ClearContext links the form to the
    ' DirectoryScopeToolboxLayout control, which was configured and added to PaneFactory above.
    ActivitySet.ClearContext(Me, DirectoryScopeToolboxLayout.SplitMenu(Me))
    ' The SizeF is built from two IconSet.ebf values, the non-integer variant, and the
    ' AutoScaleMode on the next line comes from a converted integer.
    Pciture.SplitMenu(Me, New SizeF(IconSet.ebf(327180), IconSet.ebf(327184)))
    PluginContext.SplitMenu(Me, CType(IconSet.SplitMenu(327188), AutoScaleMode))
    ' The form gets a value built by OptionsDesigner and then a Size through EditorSet.
    ServerAttribute.SplitMenu(Me,
                              OptionsDesigner.SplitMenu(IconSet.SplitMenu(327192),
                                                        IconSet.SplitMenu(327196),
                                                        IconSet.SplitMenu(327200)))
    EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(327204), IconSet.SplitMenu(327208)))
    ' ImageService.ClearContext(Me) returns the form's own child collection, whereas
    ' ImageService.SplitMenu(container) returns a container's. The nine top-level children are
    ' added in this order: NetworkAttribute, the six anchored controls with PaneFactory in fifth
    ' place, and the grid last. Unlike PaneFactory's children, these were all configured before
    ' being added.
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          NetworkAttributePartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          ActionQueuePartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          OutlineTypePartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          IconDictionaryPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          PackageEditorPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          PaneFactoryPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          AssemblySitePartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          BitmapConverterPartitionSettings.SplitMenu(Me))
    FileInvoker.SplitMenu(ImageService.ClearContext(Me),
                          NetworkTypeToolboxLayout.SplitMenu(Me))
    ' Three form flags, then a Size through StreamListConditionTable. The form's NodeService value
    ' goes through BuilderSerializer.ClearContext rather than the SplitMenu variant used for every
    ' control.
    PathLayout.SplitMenu(Me, IconSet.SplitMenu(327212) <> 0)
    ConfigSerializer.SplitMenu(Me, IconSet.SplitMenu(327216) <> 0)
    FunctionCollection.SplitMenu(Me, IconSet.SplitMenu(327220) <> 0)
    StreamListConditionTable.SplitMenu(Me, New Size(IconSet.SplitMenu(327224), IconSet.SplitMenu(327228)))
    BuilderSerializer.ClearContext(Me, NodeService.SplitMenu(502299))
    ' Two more form flags follow, then a FormStartPosition converted from an integer, then a
    ' NodeService value through NodeResolver.
    GroupService.SplitMenu(Me, IconSet.SplitMenu(327232) <> 0)
    OptionsSerializer.SplitMenu(Me, IconSet.SplitMenu(327236) <> 0)
    MethodStack.ClearContext(Me, CType(IconSet.SplitMenu(327240), FormStartPosition))
    NodeResolver.SplitMenu(Me, NodeService.SplitMenu(306781))
    ' Closes the grid bracket opened by FunctionLayoutConditionTable. Every grid and column
    ' setting lies between the two.
    FileTableConditionTable.SplitMenu(NetworkTypeToolboxLayout.SplitMenu(Me))
    ' Closes the container brackets opened by StreamStack.ClearContext. The four containers are
    ' closed with flags in the same order they were opened, and PaneFactory also gets
    ' OutlineSettings.ClearContext right after its own close.
    DatabaseScope.ClearContext(NetworkTypePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327244) <> 0)
    DatabaseScope.ClearContext(PaneFactoryPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327248) <> 0)
    OutlineSettings.ClearContext(PaneFactoryPartitionSettings.SplitMenu(Me))
    DatabaseScope.ClearContext(GroupEditorPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327252) <> 0)
    DatabaseScope.ClearContext(NetworkAttributePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(327256) <> 0)
    ' Closes the form bracket opened by StreamStack.SplitMenu(Me) and is the last statement. Any
    ' new setting belongs above it.
    DatabaseScope.SplitMenu(Me, IconSet.SplitMenu(327260) <> 0)
    End Sub
End Class
End Namespace
