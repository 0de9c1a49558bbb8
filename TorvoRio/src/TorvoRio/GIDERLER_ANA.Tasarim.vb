Imports System.Drawing.Drawing2D
Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the whole window in one pass. It first creates every control, menu entry and helper
    ''' and stores each on the form. It then sets each one's properties, fills the grid's column
    ''' list and the menus' item lists, and finally attaches the top-level containers to the form.
    ''' Every property block reaches its control again through an accessor on Me, so the creation
    ''' calls at the top must run before any block that uses them. DebuggerStepThrough makes the
    ''' debugger step over this method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        ' Computed once and passed into the creation calls for ActivatorFactory, ConditionEditor,
        ' IconHelper and WindowTable. All four are built from this one value.
        Dim str As System.ComponentModel.IContainer = ControlSet.SplitMenu()
        ' Every PathCollection lookup below reads from this resource manager with a string key.
        ' All resource-backed images in the window therefore come through this single manager.
        Dim manager As System.ComponentModel.ComponentResourceManager = TextFileCollection.SplitMenu(StoreInfo.SplitMenu(XmlFileStreamPartitionSettings.SplitMenu()))
        ' Nine cell-style variables are declared before any control exists. Each is configured in
        ' the grid section, then handed to its target after its own setters. Keep new setters
        ' ahead of that hand-over so the value is in place when the style is given to the grid or
        ' a column.
        Dim style5 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style6 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style2 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style7 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style3 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style4 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style9 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        Dim style8 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu()
        ' Creation phase: each call stores a new object on the form, and nothing is configured
        ' yet. The property blocks below reach these objects through the same ConditionTable
        ' accessors.
        CultureInfoConditionTable.SplitMenu(Me, ThemeHelper.SplitMenu)
        EditorFactoryConditionTable.SplitMenu(Me, SackInvoker.SplitMenu)
        NodeTokenConditionTable.SplitMenu(Me, New DirectoryEditor)
        DomainDictionaryConditionTable.SplitMenu(Me, SackInvoker.SplitMenu)
        OutlineSerializerConditionTable.SplitMenu(Me, New DirectoryEditor)
        GroupTableConditionTable.SplitMenu(Me, New DirectoryEditor)
        OperatorProviderConditionTable.SplitMenu(Me, BuilderInvoker.SplitMenu)
        EditorScopeConditionTable.SplitMenu(Me, TokenInvoker.SplitMenu)
        ReferenceStreamConditionTable.SplitMenu(Me, CommandService.SplitMenu)
        NodeConverterConditionTable.SplitMenu(Me, PageConverter.SplitMenu)
        ServerAttributeConditionTable.SplitMenu(Me, CommandService.SplitMenu)
        ComponentFactoryConditionTable.SplitMenu(Me, ProjectHelper.SplitMenu)
        LoaderTokenConditionTable.SplitMenu(Me, TreeInvoker.SplitMenu)
        ConverterDesignerConditionTable.SplitMenu(Me, ProjectLayout.SplitMenu)
        AttributeManagerConditionTable.SplitMenu(Me, HostingStack.SplitMenu)
        ComponentInvokerConditionTable.SplitMenu(Me, NodeToken.SplitMenu)
        OutlineSerializerConditionTable.SplitMenu(Me, TreeHelper.SplitMenu)
        ScopeService.SplitMenu(Me, HostingInfo.SplitMenu)
        RegistrySiteConditionTable.SplitMenu(Me, Queue.SplitMenu)
        MethodLoaderConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        ' PageSettings, Template and DeploymentOptions each get their own New ContextManager
        ' instead of one shared instance. NodeToken and GroupTable likewise each get their own New
        ' DirectoryEditor.
        PageSettingsConditionTable.SplitMenu(Me, New ContextManager)
        BookmarkScopeConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        TemplateConditionTable.SplitMenu(Me, New ContextManager)
        CommandSerializerConditionTable.SplitMenu(Me, BookmarkAttribute.SplitMenu)
        PluginQueueConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        DeploymentOptionsConditionTable.SplitMenu(Me, New ContextManager)
        ReferenceHelperConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        EditorSettingsConditionTable.SplitMenu(Me, ProjectStack.SplitMenu)
        MenuServiceConditionTable.SplitMenu(Me, FileDictionary.SplitMenu)
        ' Nine members in a row, ServerSite through RegistryEditor, are created from the same
        ' ReferenceLayoutConditionTable source.
        ServerSiteConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        DockingPaneAttributeConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ServerDesignerConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        LineSetConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ImageProviderConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ReferenceFactoryConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        PluginConverterConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ProjectConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        RegistryEditorConditionTable.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ActivatorFactoryConditionTable.SplitMenu(Me, ImageFactoryConditionTable.SplitMenu(str))
        ProcessOptionsConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        EditorTypeConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        XmlFileSetConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        FileOptionsConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ToolbarScopeConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        OutlineSiteConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        AssemblyConverterConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        TreeNodeScopeConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        PackageSiteConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ConditionProviderConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        ActivatorQueueConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        DriveServiceConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        StoreListConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        PluginLoaderConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        DeviceSerializerConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        CommandQueueConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        WindowInvokerConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        ProjectCollectionConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        TemplateQueueConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        DatabaseSetConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ServerScopeConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        AssemblyTableConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        StreamEditorConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        AspectStackConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        TreeNodeListConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        ComponentSiteConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        SymbolStackConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        PcitureContextConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        DirectoryEventArgsConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        NodeProviderConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        DatabaseFactoryConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ConnectionSerializerConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        ComponentSetConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        TreeNodeQueueConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        PaneInfoConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        DriveHelperConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ConditionEditorConditionTable.SplitMenu(Me, ProcessTreeConditionTable.SplitMenu(str))
        IconHelperConditionTable.SplitMenu(Me, ImageFactoryConditionTable.SplitMenu(str))
        DeploymentConverterConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        BookmarkConverterConditionTable.SplitMenu(Me, DialogStackConditionTable.SplitMenu)
        DirectoryTokenConditionTable.SplitMenu(Me, AssemblyResolverConditionTable.SplitMenu)
        ClientHelperConditionTable.SplitMenu(Me, ProjectStack.SplitMenu)
        BookmarkResolverConditionTable.SplitMenu(Me, ProjectStack.SplitMenu)
        PcitureListConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        ConnectionResolverConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        SolutionSetConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        MemoryDesignerConditionTable.SplitMenu(Me, TextFileFactory.SplitMenu)
        WindowTableConditionTable.SplitMenu(Me, BookmarkLoader.SplitMenu(str))
        DatabaseSerializerConditionTable.SplitMenu(Me, Queue.SplitMenu)
        QueueStreamConditionTable.SplitMenu(Me, ProjectStack.SplitMenu)
        ' Opening calls on the outer containers, the grid and the form, made before any property
        ' is set. The same targets come back, in the same order, in the closing calls at the end
        ' of the method: PackageTable, the grid (PackageAttribute), ImageConverter, NodeTable,
        ' MemoryScope, then the form. A container added to or removed from one group needs the
        ' matching change in the other.
        StreamStack.ClearContext(PackageTableConditionTable.SplitMenu(Me))
        ' The grid's opening call uses FunctionLayoutConditionTable, not StreamStack.ClearContext
        ' like its neighbours. Its partner at the end is FileTableConditionTable.
        FunctionLayoutConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me))
        StreamStack.ClearContext(ImageConverterConditionTable.SplitMenu(Me))
        StreamStack.ClearContext(NodeTableConditionTable.SplitMenu(Me))
        StreamStack.ClearContext(MemoryScopeConditionTable.SplitMenu(Me))
        ' The form is last in this opening group. DatabaseScope.SplitMenu(Me, ...) is the last
        ' statement of the method, so the form's two calls enclose all the per-container ones.
        StreamStack.SplitMenu(Me)

        ' PackageTable block. Nine children are attached to it next, each through
        ' ImageService.SplitMenu on the container. Each child already exists from the creation
        ' phase, so it can be attached before any of its own properties are set.
        ClientSerializer.SplitMenu(
PackageTableConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130712),
                IconSet.SplitMenu(130716),
                IconSet.SplitMenu(130720)))
        DirectoryTree.SplitMenu(PackageTableConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(130724), ImageLayout))
        ' Children enter PackageTable in this order: DialogEditor, ActivatorCollection,
        ' DockingPaneStack, OutlineLoader, PaneStream, StreamSerializer, GroupLayout,
        ' ReferenceSerializer, OutlineFactory. Their property blocks follow in the same order.
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            DialogEditorConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            ActivatorCollectionConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            DockingPaneStackConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            OutlineLoaderConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            PaneStreamConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            StreamSerializerConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            GroupLayoutConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            ReferenceSerializerConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(PackageTableConditionTable.SplitMenu(Me)),
            OutlineFactoryConditionTable.SplitMenu(Me))
        ' CType turns the table integer into a DockStyle without checking that the number names a
        ' defined member. A wrong number passes this cast unnoticed. The same holds for every
        ' ImageLayout, AnchorStyles, FlatStyle, ContentAlignment, CheckState and DataGridView enum
        ' cast in this method.
        ConnectionToken.SplitMenu(
PackageTableConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130728), DockStyle))
        ' Point takes x then y, and the Size further down takes width then height. Swapping the
        ' two keys in either pair swaps the axes, for example (40, 120) instead of (120, 40).
        MenuItemCollection.SplitMenu(
PackageTableConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(130732), IconSet.SplitMenu(130736)))
        ' Sets the control's string from key 314388. Most blocks below end the same way: a Point,
        ' this string, a Size, then one more table integer through DeviceService.
        BuilderSerializer.SplitMenu(PackageTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(314388))
        FileConverter.SplitMenu(
PackageTableConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(130740), IconSet.SplitMenu(130744)))
        DeviceService.SplitMenu(PackageTableConditionTable.SplitMenu(Me), IconSet.SplitMenu(130748))
        ' DialogEditor block. DialogEditor, DockingPaneStack, StreamSerializer and
        ' ReferenceSerializer take the same setters in the same order, and only the table keys
        ' differ between them. Keeping the four in step keeps them alike.
        DirectoryTree.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(130752), ImageLayout))
        ImageQueue.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ConnectionToken.SplitMenu(
DialogEditorConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130756), DockStyle))
        ConfigListConditionTable.SplitMenu(
PaneOptions.SplitMenu(DialogEditorConditionTable.SplitMenu(Me)),
            IconSet.SplitMenu(130760))
        OutlineSerializerConditionTable.SplitMenu(
PaneOptions.SplitMenu(DialogEditorConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130764),
                IconSet.SplitMenu(130768),
                IconSet.SplitMenu(130772)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(DialogEditorConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130776),
                IconSet.SplitMenu(130780),
                IconSet.SplitMenu(130784)))
        ToolboxEventArgs.SplitMenu(
DialogEditorConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130788), FlatStyle))
        ' The image is read from the resource manager under key 318195 and passed through
        ' ReferenceAttributePartitionSettings before it is set.
        ComponentToken.SplitMenu(
DialogEditorConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(318195))))
        MenuItemCollection.SplitMenu(
DialogEditorConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(130792), IconSet.SplitMenu(130796)))
        BuilderSerializer.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), NodeService.SplitMenu(318230))
        FileConverter.SplitMenu(
DialogEditorConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(130800), IconSet.SplitMenu(130804)))
        DeviceService.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), IconSet.SplitMenu(130808))
        ' Both flags come from comparing a table integer with zero. Any nonzero number gives True
        ' and only zero gives False, so 1, -1 and 7 all mean True.
        LineInvokerConditionTable.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), (IconSet.SplitMenu(130812) <> 0))
        FunctionManager.SplitMenu(DialogEditorConditionTable.SplitMenu(Me), (IconSet.SplitMenu(130816) <> 0))
        ' ActivatorCollection block. ActivatorCollection, OutlineLoader and GroupLayout share one
        ' setter sequence, from TreeNodeSettings through ResolveMenu.
        TreeNodeSettingsConditionTable.SplitMenu(ActivatorCollectionConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ActivatorCollectionConditionTable.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(130820))
        ActivatorCollectionConditionTable.SplitMenu(Me).Caption = "ScriptQueue"
        ConnectionToken.SplitMenu(
ActivatorCollectionConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130824), DockStyle))
        ' Combines string key 317637 with a float from IconSet.ebf. ActivatorCollection,
        ' OutlineLoader and GroupLayout all use key 317637 here, and only the float differs.
        AssemblyQueueConditionTable.SplitMenu(
ActivatorCollectionConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(130828)))
        ActivatorCollectionConditionTable.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
        MenuItemCollection.SplitMenu(
ActivatorCollectionConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(130832), IconSet.SplitMenu(130836)))
        BuilderSerializer.SplitMenu(ActivatorCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(318574))
        ' The cast to AspectConverter is needed because this AddPage is reached through that type,
        ' not through the type ActivatorCollectionConditionTable.SplitMenu returns. An object of
        ' another type makes CType throw InvalidCastException here at run time.
        CType(ActivatorCollectionConditionTable.SplitMenu(Me), AspectConverter).AddPage =
            (IconSet.SplitMenu(130840) <> 0)
        ActivatorCollectionConditionTable.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(130844), Orientation)
        ActivatorCollectionConditionTable.SplitMenu(Me).SeperatorColor = EditorTable.SplitMenu
        FileConverter.SplitMenu(
ActivatorCollectionConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(130848), IconSet.SplitMenu(130852)))
        DeviceService.SplitMenu(ActivatorCollectionConditionTable.SplitMenu(Me), IconSet.SplitMenu(130856))
        ' Gets string key 318574, the same key the BuilderSerializer call above gave this control.
        ' OutlineLoader (318344) and GroupLayout (318764) repeat the pairing, so in each of the
        ' three blocks the two settings get one key.
        ResourceStreamConditionTable.SplitMenu(ActivatorCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(318574))
        ActivatorCollectionConditionTable.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(130860) <> 0)
        DirectoryTree.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(130864), ImageLayout))
        ImageQueue.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ConnectionToken.SplitMenu(
DockingPaneStackConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130868), DockStyle))
        ConfigListConditionTable.SplitMenu(
PaneOptions.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me)),
            IconSet.SplitMenu(130872))
        OutlineSerializerConditionTable.SplitMenu(
PaneOptions.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130876),
                IconSet.SplitMenu(130880),
                IconSet.SplitMenu(130884)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130888),
                IconSet.SplitMenu(130892),
                IconSet.SplitMenu(130896)))
        ToolboxEventArgs.SplitMenu(
DockingPaneStackConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(130900), FlatStyle))
        ComponentToken.SplitMenu(
DockingPaneStackConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(318367))))
        MenuItemCollection.SplitMenu(
DockingPaneStackConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(130904), IconSet.SplitMenu(130908)))
        BuilderSerializer.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), NodeService.SplitMenu(318414))
        FileConverter.SplitMenu(
DockingPaneStackConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(130912), IconSet.SplitMenu(130916)))
        DeviceService.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), IconSet.SplitMenu(130920))
        LineInvokerConditionTable.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), (IconSet.SplitMenu(130924) <> 0))
        FunctionManager.SplitMenu(DockingPaneStackConditionTable.SplitMenu(Me), (IconSet.SplitMenu(130928) <> 0))
        TreeNodeSettingsConditionTable.SplitMenu(OutlineLoaderConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        OutlineLoaderConditionTable.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(130932))
        OutlineLoaderConditionTable.SplitMenu(Me).Caption = "ScriptQueue"
        ConnectionToken.SplitMenu(OutlineLoaderConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(130936), DockStyle))
        AssemblyQueueConditionTable.SplitMenu(
OutlineLoaderConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(130940)))
        OutlineLoaderConditionTable.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
        MenuItemCollection.SplitMenu(
OutlineLoaderConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(130944), IconSet.SplitMenu(130948)))
        BuilderSerializer.SplitMenu(OutlineLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(318344))
        CType(OutlineLoaderConditionTable.SplitMenu(Me), AspectConverter).AddPage = (IconSet.SplitMenu(130952) <> 0)
        OutlineLoaderConditionTable.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(130956), Orientation)
        OutlineLoaderConditionTable.SplitMenu(Me).SeperatorColor = EditorTable.SplitMenu
        FileConverter.SplitMenu(
OutlineLoaderConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(130960), IconSet.SplitMenu(130964)))
        DeviceService.SplitMenu(OutlineLoaderConditionTable.SplitMenu(Me), IconSet.SplitMenu(130968))
        ResourceStreamConditionTable.SplitMenu(OutlineLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(318344))
        OutlineLoaderConditionTable.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(130972) <> 0)
        ' PaneStream is set up with AnchorStyles, not the DockStyle its siblings in PackageTable
        ' receive. AnchorStyles is a flags enum, so one table integer can carry several edges at
        ' once.
        ProjectSettingsConditionTable.SplitMenu(PaneStreamConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(130976), AnchorStyles))
        VectorContext.SplitMenu(
PaneStreamConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130980),
                IconSet.SplitMenu(130984),
                IconSet.SplitMenu(130988)))
        ' Key 74561 is combined with a different IconSet.ebf float at every Deployment and
        ' ActionManager call in this method, for controls and grid styles alike. The text behind
        ' 74561 is shared by all of them.
        MethodHelper.SplitMenu(
PaneStreamConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(130992)))
        DriveDictionary.SplitMenu(
PaneStreamConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(130996),
                IconSet.SplitMenu(131000),
                IconSet.SplitMenu(131004)))
        ' PaneStream's flag goes through ConnectionManager.ClearContext, not the
        ' LineInvoker/FunctionManager pair the neighbouring blocks use.
        ConnectionManager.ClearContext(PaneStreamConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131008) <> 0))
        MenuItemCollection.SplitMenu(
PaneStreamConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131012), IconSet.SplitMenu(131016)))
        BuilderSerializer.SplitMenu(PaneStreamConditionTable.SplitMenu(Me), NodeService.SplitMenu(318034))
        FileConverter.SplitMenu(
PaneStreamConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131020), IconSet.SplitMenu(131024)))
        DeviceService.SplitMenu(PaneStreamConditionTable.SplitMenu(Me), IconSet.SplitMenu(131028))
        DirectoryTree.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131032), ImageLayout))
        ImageQueue.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ConnectionToken.SplitMenu(
StreamSerializerConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131036), DockStyle))
        ConfigListConditionTable.SplitMenu(
PaneOptions.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me)),
            IconSet.SplitMenu(131040))
        OutlineSerializerConditionTable.SplitMenu(
PaneOptions.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131044),
                IconSet.SplitMenu(131048),
                IconSet.SplitMenu(131052)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131056),
                IconSet.SplitMenu(131060),
                IconSet.SplitMenu(131064)))
        ToolboxEventArgs.SplitMenu(
StreamSerializerConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131068), FlatStyle))
        ComponentToken.SplitMenu(
StreamSerializerConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(318597))))
        MenuItemCollection.SplitMenu(
StreamSerializerConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131072), IconSet.SplitMenu(131076)))
        BuilderSerializer.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(318630))
        FileConverter.SplitMenu(
StreamSerializerConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131080), IconSet.SplitMenu(131084)))
        DeviceService.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), IconSet.SplitMenu(131088))
        LineInvokerConditionTable.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131092) <> 0))
        FunctionManager.SplitMenu(StreamSerializerConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131096) <> 0))
        TreeNodeSettingsConditionTable.SplitMenu(GroupLayoutConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        GroupLayoutConditionTable.SplitMenu(Me).Colors = ViewProviderPartitionSettings.SplitMenu(IconSet.SplitMenu(131100))
        GroupLayoutConditionTable.SplitMenu(Me).Caption = "ScriptQueue"
        ConnectionToken.SplitMenu(GroupLayoutConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131104), DockStyle))
        AssemblyQueueConditionTable.SplitMenu(
GroupLayoutConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(317637), IconSet.ebf(131108)))
        GroupLayoutConditionTable.SplitMenu(Me).Image = DiskInvokerPartitionSettings.nextVersion
        MenuItemCollection.SplitMenu(
GroupLayoutConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131112), IconSet.SplitMenu(131116)))
        BuilderSerializer.SplitMenu(GroupLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(318764))
        CType(GroupLayoutConditionTable.SplitMenu(Me), AspectConverter).AddPage = (IconSet.SplitMenu(131120) <> 0)
        GroupLayoutConditionTable.SplitMenu(Me).AddPage = CType(IconSet.SplitMenu(131124), Orientation)
        GroupLayoutConditionTable.SplitMenu(Me).SeperatorColor = EditorTable.SplitMenu
        FileConverter.SplitMenu(
GroupLayoutConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131128), IconSet.SplitMenu(131132)))
        DeviceService.SplitMenu(GroupLayoutConditionTable.SplitMenu(Me), IconSet.SplitMenu(131136))
        ResourceStreamConditionTable.SplitMenu(GroupLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(318764))
        GroupLayoutConditionTable.SplitMenu(Me).ResolveMenu = (IconSet.SplitMenu(131140) <> 0)
        DirectoryTree.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131144), ImageLayout))
        ImageQueue.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ConnectionToken.SplitMenu(
ReferenceSerializerConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131148), DockStyle))
        ConfigListConditionTable.SplitMenu(
PaneOptions.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me)),
            IconSet.SplitMenu(131152))
        OutlineSerializerConditionTable.SplitMenu(
PaneOptions.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131156),
                IconSet.SplitMenu(131160),
                IconSet.SplitMenu(131164)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131168),
                IconSet.SplitMenu(131172),
                IconSet.SplitMenu(131176)))
        ToolboxEventArgs.SplitMenu(
ReferenceSerializerConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131180), FlatStyle))
        ComponentToken.SplitMenu(
ReferenceSerializerConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(318787))))
        MenuItemCollection.SplitMenu(
ReferenceSerializerConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131184), IconSet.SplitMenu(131188)))
        BuilderSerializer.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(318816))
        FileConverter.SplitMenu(
ReferenceSerializerConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131192), IconSet.SplitMenu(131196)))
        DeviceService.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), IconSet.SplitMenu(131200))
        LineInvokerConditionTable.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131204) <> 0))
        FunctionManager.SplitMenu(ReferenceSerializerConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131208) <> 0))
        ' OutlineFactory block. It follows the same sequence as ReferenceTree, ImageType and
        ' ServerInfo further down, with two differences. Its MethodHelper value goes through
        ' ActionManager with a FontStyle, and its EditorConverter value is EditorTable rather than
        ' three table values.
        ClientSerializer.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ConnectionToken.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131212), DockStyle))
        ' FontStyle is a flags enum, so a single table integer can stand for a combination of
        ' styles.
        MethodHelper.SplitMenu(
OutlineFactoryConditionTable.SplitMenu(Me),
            ActionManager.SplitMenu(
                NodeService.SplitMenu(74561),
                IconSet.ebf(131216),
                CType(IconSet.SplitMenu(131220), FontStyle)))
        EditorConverter.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), EditorTable.SplitMenu)
        MenuItemCollection.SplitMenu(
OutlineFactoryConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131224), IconSet.SplitMenu(131228)))
        BuilderSerializer.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(313656))
        FileConverter.SplitMenu(
OutlineFactoryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131232), IconSet.SplitMenu(131236)))
        DeviceService.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), IconSet.SplitMenu(131240))
        PartitionScope.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(343502))
        ContextCollection.SplitMenu(OutlineFactoryConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131244), ContentAlignment))
        ' Grid section. PackageAttribute is the grid that receives the column array and most of
        ' the cell styles below.
        ComponentOptionsConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131248) <> 0))
        FormHelperConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131252) <> 0))
        ConfigLoaderConditionTable.SplitMenu(style5, StoreInvokerConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(style5, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131256)))
        ' style5 gets only its two setters above before it is handed to the grid through
        ' CommandFactory.
        CommandFactoryConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), style5)
        ProjectSettingsConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131260), AnchorStyles))
        ConditionStreamConditionTable.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131264), BorderStyle))
        ' style, style6 and style2 each take seven setters in this fixed order, ending with a
        ' DataGridViewTriState. Style and style2 use DockingPaneFactory and StubCollection. Style6
        ' uses DeploymentTable and ControlEditor instead.
        ControlInvoker.SplitMenu(style, CType(IconSet.SplitMenu(131268), DataGridViewContentAlignment))
        ConfigLoaderConditionTable.SplitMenu(style, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(style, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131272)))
        StoreProviderConditionTable.SplitMenu(style, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(style, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(style, DatabaseOptionsConditionTable.SplitMenu)
        ' DataGridViewTriState defines NotSet, True and False as 0, 1 and 2. CType does not reject
        ' any other integer.
        CommandOptionsConditionTable.SplitMenu(style, CType(IconSet.SplitMenu(131276), DataGridViewTriState))
        ActivatorSetConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), style)
        TemplateServiceConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), IconSet.SplitMenu(131280))
        MenuItemResolverConditionTable.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131284), DataGridViewColumnHeadersHeightSizeMode))
        ' The array's length comes from key 131288, and nine slots are filled at indices from the
        ' table. Length and indices must agree. An index equal to or past the length throws
        ' IndexOutOfRangeException, and any slot no line fills stays Nothing when the array is
        ' handed over.
        Dim gridColumns As DataGridViewColumnCollection = OutlineOptions.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me))
        Dim newColumns As DataGridViewColumn() = ProcessInfoPartitionSettings.SplitMenu(IconSet.SplitMenu(131288))
        newColumns(IconSet.SplitMenu(131292)) = ConditionCollectionConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131296)) = AspectCollectionConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131300)) = ActionConverterConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131304)) = ProjectProviderConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131308)) = ImageLayoutConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131312)) = SolutionConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131316)) = PcitureSettingsConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131320)) = DriveAttributeConditionTable.SplitMenu(Me)
        newColumns(IconSet.SplitMenu(131324)) = VectorResolverConditionTable.SplitMenu(Me)
        ' The filled column array is handed to the grid in one call. The per-column settings
        ' further down run after this, on columns that are already in the grid's collection.
        StoreTokenConditionTable.SplitMenu(gridColumns, newColumns)
        ControlInvoker.SplitMenu(style6, CType(IconSet.SplitMenu(131328), DataGridViewContentAlignment))
        ConfigLoaderConditionTable.SplitMenu(style6, DeploymentTableConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(style6, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131332)))
        StoreProviderConditionTable.SplitMenu(style6, ControlEditorConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(style6, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(style6, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(style6, CType(IconSet.SplitMenu(131336), DataGridViewTriState))
        MenuDictionaryConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), style6)
        SymbolConverterConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131340) <> 0))
        PackageConverterConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), LineStack.SplitMenu)
        MenuItemCollection.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(131344), IconSet.SplitMenu(131348)))
        AspectScopeConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131352) <> 0))
        BuilderSerializer.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(343551))
        DomainSerializerConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131356) <> 0))
        ControlInvoker.SplitMenu(style2, CType(IconSet.SplitMenu(131360), DataGridViewContentAlignment))
        ConfigLoaderConditionTable.SplitMenu(style2, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(style2, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131364)))
        StoreProviderConditionTable.SplitMenu(style2, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(style2, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(style2, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(style2, CType(IconSet.SplitMenu(131368), DataGridViewTriState))
        ControlConverterConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), style2)
        EmulatorTypeConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), IconSet.SplitMenu(131372))
        QueueInvokerConditionTable.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131376), DataGridViewRowHeadersWidthSizeMode))
        ConfigLoaderConditionTable.SplitMenu(style7, EditorTable.SplitMenu)
        FunctionEventArgs.SplitMenu(style7, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131380)))
        ' style7 gets a ConfigLoader value from EditorTable and one font-key pair before
        ' ProcessHelper hands it to the grid.
        ProcessHelperConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), style7)
        ConditionSite.SplitMenu(VectorSerializerConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me)), IconSet.SplitMenu(131384))
        NetworkEventArgs.SplitMenu(
VectorSerializerConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me)),
            CType(IconSet.SplitMenu(131388), DataGridViewTriState))
        PackageServiceConditionTable.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131392), DataGridViewSelectionMode))
        FileConverter.SplitMenu(
PackageAttributeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131396), IconSet.SplitMenu(131400)))
        DeviceService.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me), IconSet.SplitMenu(131404))
        ' Per-column settings. ConditionCollection is the only column given a NodeFactory flag,
        ' and it gets no ProcessSettings or ActivatorDesigner integer.
        DomainAttributeConditionTable.SplitMenu(ConditionCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(62285))
        XmlFileEventArgsConditionTable.SplitMenu(ConditionCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(318905))
        AssemblyOptionsConditionTable.SplitMenu(ConditionCollectionConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131408) <> 0))
        NodeFactory.SplitMenu(ConditionCollectionConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131412) <> 0))
        ' The other eight columns each take the same five setters in the same order: string key,
        ' integer, second string key, flag, integer.
        DomainAttributeConditionTable.SplitMenu(AspectCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(68591))
        ProcessSettingsConditionTable.SplitMenu(AspectCollectionConditionTable.SplitMenu(Me), IconSet.SplitMenu(131416))
        XmlFileEventArgsConditionTable.SplitMenu(AspectCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(318938))
        AssemblyOptionsConditionTable.SplitMenu(AspectCollectionConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131420) <> 0))
        ActivatorDesigner.SplitMenu(AspectCollectionConditionTable.SplitMenu(Me), IconSet.SplitMenu(131424))
        DomainAttributeConditionTable.SplitMenu(ActionConverterConditionTable.SplitMenu(Me), NodeService.SplitMenu(79224))
        ProcessSettingsConditionTable.SplitMenu(ActionConverterConditionTable.SplitMenu(Me), IconSet.SplitMenu(131428))
        XmlFileEventArgsConditionTable.SplitMenu(ActionConverterConditionTable.SplitMenu(Me), NodeService.SplitMenu(343570))
        AssemblyOptionsConditionTable.SplitMenu(ActionConverterConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131432) <> 0))
        ActivatorDesigner.SplitMenu(ActionConverterConditionTable.SplitMenu(Me), IconSet.SplitMenu(131436))
        DomainAttributeConditionTable.SplitMenu(ProjectProviderConditionTable.SplitMenu(Me), NodeService.SplitMenu(93936))
        ProcessSettingsConditionTable.SplitMenu(ProjectProviderConditionTable.SplitMenu(Me), IconSet.SplitMenu(131440))
        XmlFileEventArgsConditionTable.SplitMenu(ProjectProviderConditionTable.SplitMenu(Me), NodeService.SplitMenu(333032))
        AssemblyOptionsConditionTable.SplitMenu(ProjectProviderConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131444) <> 0))
        ActivatorDesigner.SplitMenu(ProjectProviderConditionTable.SplitMenu(Me), IconSet.SplitMenu(131448))
        DomainAttributeConditionTable.SplitMenu(ImageLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(79262))
        ProcessSettingsConditionTable.SplitMenu(ImageLayoutConditionTable.SplitMenu(Me), IconSet.SplitMenu(131452))
        XmlFileEventArgsConditionTable.SplitMenu(ImageLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(343589))
        AssemblyOptionsConditionTable.SplitMenu(ImageLayoutConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131456) <> 0))
        ActivatorDesigner.SplitMenu(ImageLayoutConditionTable.SplitMenu(Me), IconSet.SplitMenu(131460))
        ' style3 is configured here with a single alignment setter and given to the Solution
        ' column. style4 gets the same treatment for PcitureSettings.
        ControlInvoker.SplitMenu(style3, CType(IconSet.SplitMenu(131464), DataGridViewContentAlignment))
        DomainTreeConditionTable.SplitMenu(SolutionConditionTable.SplitMenu(Me), style3)
        DomainAttributeConditionTable.SplitMenu(SolutionConditionTable.SplitMenu(Me), NodeService.SplitMenu(93955))
        ProcessSettingsConditionTable.SplitMenu(SolutionConditionTable.SplitMenu(Me), IconSet.SplitMenu(131468))
        XmlFileEventArgsConditionTable.SplitMenu(SolutionConditionTable.SplitMenu(Me), NodeService.SplitMenu(343610))
        AssemblyOptionsConditionTable.SplitMenu(SolutionConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131472) <> 0))
        ActivatorDesigner.SplitMenu(SolutionConditionTable.SplitMenu(Me), IconSet.SplitMenu(131476))
        ControlInvoker.SplitMenu(style4, CType(IconSet.SplitMenu(131480), DataGridViewContentAlignment))
        DomainTreeConditionTable.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), style4)
        DomainAttributeConditionTable.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), NodeService.SplitMenu(343627))
        ProcessSettingsConditionTable.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), IconSet.SplitMenu(131484))
        XmlFileEventArgsConditionTable.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), NodeService.SplitMenu(319058))
        AssemblyOptionsConditionTable.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131488) <> 0))
        ActivatorDesigner.SplitMenu(PcitureSettingsConditionTable.SplitMenu(Me), IconSet.SplitMenu(131492))
        ' style9 and style8 each get only a DockingPaneLoader value, both from key 50156. They go
        ' to DriveAttribute and VectorResolver respectively.
        DockingPaneLoaderConditionTable.SplitMenu(style9, NodeService.SplitMenu(50156))
        DomainTreeConditionTable.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), style9)
        DomainAttributeConditionTable.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(84572))
        ProcessSettingsConditionTable.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), IconSet.SplitMenu(131496))
        XmlFileEventArgsConditionTable.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(319016))
        AssemblyOptionsConditionTable.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131500) <> 0))
        ActivatorDesigner.SplitMenu(DriveAttributeConditionTable.SplitMenu(Me), IconSet.SplitMenu(131504))
        DockingPaneLoaderConditionTable.SplitMenu(style8, NodeService.SplitMenu(50156))
        DomainTreeConditionTable.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), style8)
        DomainAttributeConditionTable.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(84610))
        ProcessSettingsConditionTable.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), IconSet.SplitMenu(131508))
        XmlFileEventArgsConditionTable.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(343652))
        AssemblyOptionsConditionTable.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131512) <> 0))
        ActivatorDesigner.SplitMenu(VectorResolverConditionTable.SplitMenu(Me), IconSet.SplitMenu(131516))
        ' Main strip (ImageConverter). Its font-key pair is set before its entries are handed
        ' over.
        FormSettingsConditionTable.SplitMenu(
ImageConverterConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(131520)))
        ' The main strip's entry array follows the same rule as the grid columns. Its length comes
        ' from key 131524 and fourteen indices are filled. Every index must be below that length,
        ' and unfilled slots stay Nothing.
        Dim mainMenuItems As ToolStripItemCollection = ProjectContextConditionTable.SplitMenu(ImageConverterConditionTable.SplitMenu(Me))
        Dim mainMenuEntries As ToolStripItem() = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(131524))
        mainMenuEntries(IconSet.SplitMenu(131528)) = PaneSettingsConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131532)) = StoreManagerConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131536)) = ContextTableConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131540)) = ContextAttributeConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131544)) = ActivityOptionsConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131548)) = LineInfoConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131552)) = ActivatorContextConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131556)) = BitmapCollectionConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131560)) = DatabaseTreeConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131564)) = ResourceEventArgsConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131568)) = DatabaseTokenConditionTable.SplitMenu(Me)
        ' IconCollection and ActivityFactory are entries of the main strip that also own item
        ' lists of their own. Those lists are filled further down, after this array is handed
        ' over.
        mainMenuEntries(IconSet.SplitMenu(131572)) = IconCollectionConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131576)) = ContextStackConditionTable.SplitMenu(Me)
        mainMenuEntries(IconSet.SplitMenu(131580)) = ActivityFactoryConditionTable.SplitMenu(Me)
        LineListConditionTable.SplitMenu(mainMenuItems, mainMenuEntries)
        BuilderSerializer.SplitMenu(ImageConverterConditionTable.SplitMenu(Me), NodeService.SplitMenu(319549))
        AssistantProviderConditionTable.SplitMenu(
ImageConverterConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(131584), ToolStripRenderMode))
        FileConverter.SplitMenu(
ImageConverterConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131588), IconSet.SplitMenu(131592)))
        StoreCollectionConditionTable.SplitMenu(
PaneSettingsConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131596),
                IconSet.SplitMenu(131600),
                IconSet.SplitMenu(131604)))
        ' The image comes from the resource manager for PaneSettings, StoreManager, ContextTable,
        ' PcitureOptions and NodeResolver. ContextAttribute, LineInfo, ActivatorContext,
        ' BitmapCollection, DatabaseTree, DatabaseToken and ActivityFactory take
        ' PcitureSerializerConditionTable.SplitMenu instead.
        DriveStackConditionTable.SplitMenu(
PaneSettingsConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(319584))))
        ReferenceInfoConditionTable.SplitMenu(PaneSettingsConditionTable.SplitMenu(Me), NodeService.SplitMenu(319631))
        FileListConditionTable.SplitMenu(
PaneSettingsConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131608), IconSet.SplitMenu(131612)))
        ServerManagerConditionTable.SplitMenu(PaneSettingsConditionTable.SplitMenu(Me), NodeService.SplitMenu(319666))
        StoreCollectionConditionTable.SplitMenu(
StoreManagerConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131616),
                IconSet.SplitMenu(131620),
                IconSet.SplitMenu(131624)))
        DriveStackConditionTable.SplitMenu(
StoreManagerConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(319679))))
        ReferenceInfoConditionTable.SplitMenu(StoreManagerConditionTable.SplitMenu(Me), NodeService.SplitMenu(319730))
        FileListConditionTable.SplitMenu(
StoreManagerConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131628), IconSet.SplitMenu(131632)))
        ServerManagerConditionTable.SplitMenu(StoreManagerConditionTable.SplitMenu(Me), NodeService.SplitMenu(319769))
        StoreCollectionConditionTable.SplitMenu(
ContextTableConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131636),
                IconSet.SplitMenu(131640),
                IconSet.SplitMenu(131644)))
        DriveStackConditionTable.SplitMenu(
ContextTableConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(319788))))
        ReferenceInfoConditionTable.SplitMenu(ContextTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(319843))
        FileListConditionTable.SplitMenu(
ContextTableConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131648), IconSet.SplitMenu(131652)))
        ServerManagerConditionTable.SplitMenu(ContextTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(319886))
        StoreCollectionConditionTable.SplitMenu(
ContextAttributeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131656),
                IconSet.SplitMenu(131660),
                IconSet.SplitMenu(131664)))
        DriveStackConditionTable.SplitMenu(
ContextAttributeConditionTable.SplitMenu(Me),
            PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(ContextAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(319909))
        FileListConditionTable.SplitMenu(
ContextAttributeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131668), IconSet.SplitMenu(131672)))
        ServerManagerConditionTable.SplitMenu(ContextAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(319944))
        ' ActivityOptions gets only a string and a size, with no three-value setter, image or
        ' second string. ResourceEventArgs, ContextStack, Directory, ActivatorStack,
        ' DeviceFactory, BitmapQueue, ComponentType, PageList, EmulatorCollection and
        ' ReferenceOptions have the same two-setter shape.
        ReferenceInfoConditionTable.SplitMenu(ActivityOptionsConditionTable.SplitMenu(Me), NodeService.SplitMenu(343667))
        FileListConditionTable.SplitMenu(
ActivityOptionsConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131676), IconSet.SplitMenu(131680)))
        StoreCollectionConditionTable.SplitMenu(
LineInfoConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131684),
                IconSet.SplitMenu(131688),
                IconSet.SplitMenu(131692)))
        DriveStackConditionTable.SplitMenu(LineInfoConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(LineInfoConditionTable.SplitMenu(Me), NodeService.SplitMenu(343706))
        FileListConditionTable.SplitMenu(
LineInfoConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131696), IconSet.SplitMenu(131700)))
        ServerManagerConditionTable.SplitMenu(LineInfoConditionTable.SplitMenu(Me), NodeService.SplitMenu(343757))
        StoreCollectionConditionTable.SplitMenu(
ActivatorContextConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131704),
                IconSet.SplitMenu(131708),
                IconSet.SplitMenu(131712)))
        DriveStackConditionTable.SplitMenu(ActivatorContextConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(ActivatorContextConditionTable.SplitMenu(Me), NodeService.SplitMenu(320039))
        FileListConditionTable.SplitMenu(
ActivatorContextConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131716), IconSet.SplitMenu(131720)))
        ServerManagerConditionTable.SplitMenu(ActivatorContextConditionTable.SplitMenu(Me), NodeService.SplitMenu(319310))
        StoreCollectionConditionTable.SplitMenu(
BitmapCollectionConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131724),
                IconSet.SplitMenu(131728),
                IconSet.SplitMenu(131732)))
        DriveStackConditionTable.SplitMenu(BitmapCollectionConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(BitmapCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(343776))
        FileListConditionTable.SplitMenu(
BitmapCollectionConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131736), IconSet.SplitMenu(131740)))
        ServerManagerConditionTable.SplitMenu(BitmapCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(313004))
        StoreCollectionConditionTable.SplitMenu(
DatabaseTreeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131744),
                IconSet.SplitMenu(131748),
                IconSet.SplitMenu(131752)))
        DriveStackConditionTable.SplitMenu(DatabaseTreeConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(DatabaseTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(343805))
        FileListConditionTable.SplitMenu(
DatabaseTreeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131756), IconSet.SplitMenu(131760)))
        ServerManagerConditionTable.SplitMenu(DatabaseTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(343844))
        ReferenceInfoConditionTable.SplitMenu(ResourceEventArgsConditionTable.SplitMenu(Me), NodeService.SplitMenu(322401))
        FileListConditionTable.SplitMenu(
ResourceEventArgsConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131764), IconSet.SplitMenu(131768)))
        StoreCollectionConditionTable.SplitMenu(
DatabaseTokenConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131772),
                IconSet.SplitMenu(131776),
                IconSet.SplitMenu(131780)))
        DriveStackConditionTable.SplitMenu(DatabaseTokenConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(DatabaseTokenConditionTable.SplitMenu(Me), NodeService.SplitMenu(320158))
        FileListConditionTable.SplitMenu(
DatabaseTokenConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131784), IconSet.SplitMenu(131788)))
        ServerManagerConditionTable.SplitMenu(DatabaseTokenConditionTable.SplitMenu(Me), NodeService.SplitMenu(320215))
        ' IconCollection's own list holds twelve entries, sized from key 131792. The same
        ' length-and-index rule as the main strip applies.
        Dim iconMenuItems As ToolStripItemCollection = DirectoryTypeConditionTable.SplitMenu(IconCollectionConditionTable.SplitMenu(Me))
        Dim iconMenuEntries As ToolStripItem() = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(131792))
        iconMenuEntries(IconSet.SplitMenu(131796)) = NodeTreeConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131800)) = DirectoryConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131804)) = AssistantFactoryConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131808)) = DeviceLayoutConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131812)) = ActivatorStackConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131816)) = TextFileSetConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131820)) = MenuItemSetConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131824)) = ControlLoaderConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131828)) = DeviceFactoryConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131832)) = DriveSerializerConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131836)) = BitmapQueueConditionTable.SplitMenu(Me)
        iconMenuEntries(IconSet.SplitMenu(131840)) = MemoryLoaderConditionTable.SplitMenu(Me)
        LineListConditionTable.SplitMenu(iconMenuItems, iconMenuEntries)
        ' IconCollection gets a three-value setter, two strings and a size, but no image setter.
        StoreCollectionConditionTable.SplitMenu(
IconCollectionConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131844),
                IconSet.SplitMenu(131848),
                IconSet.SplitMenu(131852)))
        ReferenceInfoConditionTable.SplitMenu(IconCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(320240))
        FileListConditionTable.SplitMenu(
IconCollectionConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131856), IconSet.SplitMenu(131860)))
        ServerManagerConditionTable.SplitMenu(IconCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(320289))
        ' NodeTree is the only menu entry given a flag and a CheckState. CheckState defines
        ' Unchecked, Checked and Indeterminate, and CType does not reject any other integer.
        MemoryCollectionConditionTable.SplitMenu(NodeTreeConditionTable.SplitMenu(Me), (IconSet.SplitMenu(131864) <> 0))
        DirectoryScopeConditionTable.SplitMenu(NodeTreeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(131868), CheckState))
        StoreCollectionConditionTable.SplitMenu(
NodeTreeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131872),
                IconSet.SplitMenu(131876),
                IconSet.SplitMenu(131880)))
        ReferenceInfoConditionTable.SplitMenu(NodeTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(343861))
        FileListConditionTable.SplitMenu(
NodeTreeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131884), IconSet.SplitMenu(131888)))
        ServerManagerConditionTable.SplitMenu(NodeTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(320373))
        ReferenceInfoConditionTable.SplitMenu(DirectoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(323412))
        FileListConditionTable.SplitMenu(
DirectoryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131892), IconSet.SplitMenu(131896)))
        StoreCollectionConditionTable.SplitMenu(
AssistantFactoryConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131900),
                IconSet.SplitMenu(131904),
                IconSet.SplitMenu(131908)))
        ReferenceInfoConditionTable.SplitMenu(AssistantFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(343930))
        FileListConditionTable.SplitMenu(
AssistantFactoryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131912), IconSet.SplitMenu(131916)))
        ServerManagerConditionTable.SplitMenu(AssistantFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(320536))
        StoreCollectionConditionTable.SplitMenu(
DeviceLayoutConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131920),
                IconSet.SplitMenu(131924),
                IconSet.SplitMenu(131928)))
        ReferenceInfoConditionTable.SplitMenu(DeviceLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(344011))
        FileListConditionTable.SplitMenu(
DeviceLayoutConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131932), IconSet.SplitMenu(131936)))
        ServerManagerConditionTable.SplitMenu(DeviceLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(320678))
        ReferenceInfoConditionTable.SplitMenu(ActivatorStackConditionTable.SplitMenu(Me), NodeService.SplitMenu(344092))
        FileListConditionTable.SplitMenu(
ActivatorStackConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131940), IconSet.SplitMenu(131944)))
        StoreCollectionConditionTable.SplitMenu(
TextFileSetConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131948),
                IconSet.SplitMenu(131952),
                IconSet.SplitMenu(131956)))
        ReferenceInfoConditionTable.SplitMenu(TextFileSetConditionTable.SplitMenu(Me), NodeService.SplitMenu(344131))
        FileListConditionTable.SplitMenu(
TextFileSetConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131960), IconSet.SplitMenu(131964)))
        ServerManagerConditionTable.SplitMenu(TextFileSetConditionTable.SplitMenu(Me), NodeService.SplitMenu(320855))
        StoreCollectionConditionTable.SplitMenu(
MenuItemSetConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131968),
                IconSet.SplitMenu(131972),
                IconSet.SplitMenu(131976)))
        ReferenceInfoConditionTable.SplitMenu(MenuItemSetConditionTable.SplitMenu(Me), NodeService.SplitMenu(344206))
        FileListConditionTable.SplitMenu(
MenuItemSetConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(131980), IconSet.SplitMenu(131984)))
        ServerManagerConditionTable.SplitMenu(MenuItemSetConditionTable.SplitMenu(Me), NodeService.SplitMenu(320983))
        StoreCollectionConditionTable.SplitMenu(
ControlLoaderConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(131988),
                IconSet.SplitMenu(131992),
                IconSet.SplitMenu(131996)))
        ReferenceInfoConditionTable.SplitMenu(ControlLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(321032))
        FileListConditionTable.SplitMenu(
ControlLoaderConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132000), IconSet.SplitMenu(132004)))
        ServerManagerConditionTable.SplitMenu(ControlLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(321113))
        ReferenceInfoConditionTable.SplitMenu(DeviceFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(344279))
        FileListConditionTable.SplitMenu(
DeviceFactoryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132008), IconSet.SplitMenu(132012)))
        StoreCollectionConditionTable.SplitMenu(
DriveSerializerConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132016),
                IconSet.SplitMenu(132020),
                IconSet.SplitMenu(132024)))
        ReferenceInfoConditionTable.SplitMenu(DriveSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(321207))
        FileListConditionTable.SplitMenu(
DriveSerializerConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132028), IconSet.SplitMenu(132032)))
        ServerManagerConditionTable.SplitMenu(DriveSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(321288))
        ReferenceInfoConditionTable.SplitMenu(BitmapQueueConditionTable.SplitMenu(Me), NodeService.SplitMenu(321472))
        FileListConditionTable.SplitMenu(
BitmapQueueConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132036), IconSet.SplitMenu(132040)))
        StoreCollectionConditionTable.SplitMenu(
MemoryLoaderConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132044),
                IconSet.SplitMenu(132048),
                IconSet.SplitMenu(132052)))
        ReferenceInfoConditionTable.SplitMenu(MemoryLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(321382))
        FileListConditionTable.SplitMenu(
MemoryLoaderConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132056), IconSet.SplitMenu(132060)))
        ServerManagerConditionTable.SplitMenu(MemoryLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(321443))
        ReferenceInfoConditionTable.SplitMenu(ContextStackConditionTable.SplitMenu(Me), NodeService.SplitMenu(319957))
        FileListConditionTable.SplitMenu(
ContextStackConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132064), IconSet.SplitMenu(132068)))
        ' ActivityFactory's own list holds ten entries, sized from key 132072. The same
        ' length-and-index rule applies.
        Dim activityMenuItems As ToolStripItemCollection = DirectoryTypeConditionTable.SplitMenu(ActivityFactoryConditionTable.SplitMenu(Me))
        Dim activityMenuEntries As ToolStripItem() = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(132072))
        activityMenuEntries(IconSet.SplitMenu(132076)) = EditorAttributeConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132080)) = TemplateLayoutConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132084)) = ComponentTypeConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132088)) = AssemblyHelperConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132092)) = TextFileLayoutConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132096)) = PageListConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132100)) = AddinTableConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132104)) = StreamLoaderConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132108)) = EmulatorCollectionConditionTable.SplitMenu(Me)
        activityMenuEntries(IconSet.SplitMenu(132112)) = ActionSerializerConditionTable.SplitMenu(Me)
        LineListConditionTable.SplitMenu(activityMenuItems, activityMenuEntries)
        StoreCollectionConditionTable.SplitMenu(
ActivityFactoryConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132116),
                IconSet.SplitMenu(132120),
                IconSet.SplitMenu(132124)))
        DriveStackConditionTable.SplitMenu(ActivityFactoryConditionTable.SplitMenu(Me), PcitureSerializerConditionTable.SplitMenu)
        ReferenceInfoConditionTable.SplitMenu(ActivityFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(321513))
        FileListConditionTable.SplitMenu(
ActivityFactoryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132128), IconSet.SplitMenu(132132)))
        ServerManagerConditionTable.SplitMenu(ActivityFactoryConditionTable.SplitMenu(Me), NodeService.SplitMenu(321548))
        StoreCollectionConditionTable.SplitMenu(
EditorAttributeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132136),
                IconSet.SplitMenu(132140),
                IconSet.SplitMenu(132144)))
        ReferenceInfoConditionTable.SplitMenu(EditorAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(344318))
        FileListConditionTable.SplitMenu(
EditorAttributeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132148), IconSet.SplitMenu(132152)))
        ServerManagerConditionTable.SplitMenu(EditorAttributeConditionTable.SplitMenu(Me), NodeService.SplitMenu(344379))
        StoreCollectionConditionTable.SplitMenu(
TemplateLayoutConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132156),
                IconSet.SplitMenu(132160),
                IconSet.SplitMenu(132164)))
        ReferenceInfoConditionTable.SplitMenu(TemplateLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(344420))
        FileListConditionTable.SplitMenu(
TemplateLayoutConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132168), IconSet.SplitMenu(132172)))
        ServerManagerConditionTable.SplitMenu(TemplateLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(344479))
        ReferenceInfoConditionTable.SplitMenu(ComponentTypeConditionTable.SplitMenu(Me), NodeService.SplitMenu(320119))
        FileListConditionTable.SplitMenu(
ComponentTypeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132176), IconSet.SplitMenu(132180)))
        StoreCollectionConditionTable.SplitMenu(
AssemblyHelperConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132184),
                IconSet.SplitMenu(132188),
                IconSet.SplitMenu(132192)))
        ReferenceInfoConditionTable.SplitMenu(AssemblyHelperConditionTable.SplitMenu(Me), NodeService.SplitMenu(344518))
        FileListConditionTable.SplitMenu(
AssemblyHelperConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132196), IconSet.SplitMenu(132200)))
        ServerManagerConditionTable.SplitMenu(AssemblyHelperConditionTable.SplitMenu(Me), NodeService.SplitMenu(344595))
        StoreCollectionConditionTable.SplitMenu(
TextFileLayoutConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132204),
                IconSet.SplitMenu(132208),
                IconSet.SplitMenu(132212)))
        ReferenceInfoConditionTable.SplitMenu(TextFileLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(344642))
        FileListConditionTable.SplitMenu(
TextFileLayoutConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132216), IconSet.SplitMenu(132220)))
        ServerManagerConditionTable.SplitMenu(TextFileLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(344719))
        ReferenceInfoConditionTable.SplitMenu(PageListConditionTable.SplitMenu(Me), NodeService.SplitMenu(321823))
        FileListConditionTable.SplitMenu(
PageListConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132224), IconSet.SplitMenu(132228)))
        StoreCollectionConditionTable.SplitMenu(
AddinTableConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132232),
                IconSet.SplitMenu(132236),
                IconSet.SplitMenu(132240)))
        ReferenceInfoConditionTable.SplitMenu(AddinTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(344766))
        FileListConditionTable.SplitMenu(
AddinTableConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132244), IconSet.SplitMenu(132248)))
        ServerManagerConditionTable.SplitMenu(AddinTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(344823))
        StoreCollectionConditionTable.SplitMenu(
StreamLoaderConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132252),
                IconSet.SplitMenu(132256),
                IconSet.SplitMenu(132260)))
        ReferenceInfoConditionTable.SplitMenu(StreamLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(344854))
        FileListConditionTable.SplitMenu(
StreamLoaderConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132264), IconSet.SplitMenu(132268)))
        ServerManagerConditionTable.SplitMenu(StreamLoaderConditionTable.SplitMenu(Me), NodeService.SplitMenu(344911))
        ReferenceInfoConditionTable.SplitMenu(EmulatorCollectionConditionTable.SplitMenu(Me), NodeService.SplitMenu(322118))
        FileListConditionTable.SplitMenu(
EmulatorCollectionConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132272), IconSet.SplitMenu(132276)))
        StoreCollectionConditionTable.SplitMenu(
ActionSerializerConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132280),
                IconSet.SplitMenu(132284),
                IconSet.SplitMenu(132288)))
        ReferenceInfoConditionTable.SplitMenu(ActionSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(323042))
        FileListConditionTable.SplitMenu(
ActionSerializerConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132292), IconSet.SplitMenu(132296)))
        ServerManagerConditionTable.SplitMenu(ActionSerializerConditionTable.SplitMenu(Me), NodeService.SplitMenu(323091))
        ' This flag is the only property ResourceFactory receives in this method.
        DeploymentHelper.SplitMenu(ResourceFactoryConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132300) <> 0))
        FormSettingsConditionTable.SplitMenu(
NodeTableConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132304)))
        ' The second strip holds three entries, sized from key 132308. The same length-and-index
        ' rule applies.
        Dim secondMenuItems As ToolStripItemCollection = ProjectContextConditionTable.SplitMenu(NodeTableConditionTable.SplitMenu(Me))
        Dim secondMenuEntries As ToolStripItem() = SymbolContextPartitionSettings.SplitMenu(IconSet.SplitMenu(132308))
        secondMenuEntries(IconSet.SplitMenu(132312)) = PcitureOptionsConditionTable.SplitMenu(Me)
        secondMenuEntries(IconSet.SplitMenu(132316)) = ReferenceOptionsConditionTable.SplitMenu(Me)
        secondMenuEntries(IconSet.SplitMenu(132320)) = NodeResolverConditionTable.SplitMenu(Me)
        LineListConditionTable.SplitMenu(secondMenuItems, secondMenuEntries)
        ' Uses string key 319549, the same key as the main strip's BuilderSerializer call, so both
        ' strips are given the same string.
        BuilderSerializer.SplitMenu(NodeTableConditionTable.SplitMenu(Me), NodeService.SplitMenu(319549))
        AssistantProviderConditionTable.SplitMenu(
NodeTableConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(132324), ToolStripRenderMode))
        FileConverter.SplitMenu(
NodeTableConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132328), IconSet.SplitMenu(132332)))
        StoreCollectionConditionTable.SplitMenu(
PcitureOptionsConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132336),
                IconSet.SplitMenu(132340),
                IconSet.SplitMenu(132344)))
        DriveStackConditionTable.SplitMenu(
PcitureOptionsConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(344942))))
        ReferenceInfoConditionTable.SplitMenu(PcitureOptionsConditionTable.SplitMenu(Me), NodeService.SplitMenu(345015))
        FileListConditionTable.SplitMenu(
PcitureOptionsConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132348), IconSet.SplitMenu(132352)))
        ServerManagerConditionTable.SplitMenu(PcitureOptionsConditionTable.SplitMenu(Me), NodeService.SplitMenu(345076))
        ReferenceInfoConditionTable.SplitMenu(ReferenceOptionsConditionTable.SplitMenu(Me), NodeService.SplitMenu(323703))
        FileListConditionTable.SplitMenu(
ReferenceOptionsConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132356), IconSet.SplitMenu(132360)))
        StoreCollectionConditionTable.SplitMenu(
NodeResolverConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132364),
                IconSet.SplitMenu(132368),
                IconSet.SplitMenu(132372)))
        DriveStackConditionTable.SplitMenu(
NodeResolverConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(345111))))
        ReferenceInfoConditionTable.SplitMenu(NodeResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(345186))
        FileListConditionTable.SplitMenu(
NodeResolverConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132376), IconSet.SplitMenu(132380)))
        ServerManagerConditionTable.SplitMenu(NodeResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(345249))
        ' ReferenceTree and ImageType blocks share one sequence, from a DatabaseQueue value
        ' through a ContentAlignment; only keys differ.
        ClientSerializer.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ConnectionToken.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132384), DockStyle))
        MethodHelper.SplitMenu(
ReferenceTreeConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132388)))
        EditorConverter.SplitMenu(
ReferenceTreeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132392),
                IconSet.SplitMenu(132396),
                IconSet.SplitMenu(132400)))
        MenuItemCollection.SplitMenu(
ReferenceTreeConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132404), IconSet.SplitMenu(132408)))
        BuilderSerializer.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(345286))
        FileConverter.SplitMenu(
ReferenceTreeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132412), IconSet.SplitMenu(132416)))
        DeviceService.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), IconSet.SplitMenu(132420))
        PartitionScope.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), NodeService.SplitMenu(319130))
        ContextCollection.SplitMenu(ReferenceTreeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132424), ContentAlignment))
        ClientSerializer.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ConnectionToken.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132428), DockStyle))
        MethodHelper.SplitMenu(
ImageTypeConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132432)))
        EditorConverter.SplitMenu(
ImageTypeConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132436),
                IconSet.SplitMenu(132440),
                IconSet.SplitMenu(132444)))
        MenuItemCollection.SplitMenu(
ImageTypeConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132448), IconSet.SplitMenu(132452)))
        BuilderSerializer.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), NodeService.SplitMenu(345321))
        FileConverter.SplitMenu(
ImageTypeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132456), IconSet.SplitMenu(132460)))
        DeviceService.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), IconSet.SplitMenu(132464))
        PartitionScope.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), NodeService.SplitMenu(345358))
        ContextCollection.SplitMenu(ImageTypeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132468), ContentAlignment))
        ' PartitionConverter, PluginDictionary, FileResolver and ViewLayout share an anchored
        ' setup with GroupStack, ToolboxList and RegistryType values, a FlatStyle, FormList
        ' alignment and a StubTree string.
        ProjectSettingsConditionTable.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132472), AnchorStyles))
        GroupStack.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132476),
                IconSet.SplitMenu(132480),
                IconSet.SplitMenu(132484)))
        ImageQueue.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(
PaneOptions.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132488),
                IconSet.SplitMenu(132492),
                IconSet.SplitMenu(132496)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132500),
                IconSet.SplitMenu(132504),
                IconSet.SplitMenu(132508)))
        ToolboxEventArgs.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(132512), FlatStyle))
        MethodHelper.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132516)))
        EditorConverter.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132520),
                IconSet.SplitMenu(132524),
                IconSet.SplitMenu(132528)))
        ComponentToken.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(345389))))
        FormList.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132532), ContentAlignment))
        MenuItemCollection.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132536), IconSet.SplitMenu(132540)))
        BuilderSerializer.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), NodeService.SplitMenu(345426))
        FileConverter.SplitMenu(
PartitionConverterConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132544), IconSet.SplitMenu(132548)))
        DeviceService.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), IconSet.SplitMenu(132552))
        ' Each of the four StubTree strings shares its key with the text of a main-menu entry.
        ' PartitionConverter shares 343844 with DatabaseTree, PluginDictionary shares 343757 with
        ' LineInfo, FileResolver shares 319310 with ActivatorContext, and ViewLayout shares 313004
        ' with BitmapCollection. Whatever text a key yields appears in both places.
        StubTree.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), NodeService.SplitMenu(343844))
        DockingPaneConverter.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132556), ContentAlignment))
        ' Links StubInvoker with PartitionConverter and key 345451. FileResolver and ViewLayout
        ' get the same kind of link. PluginDictionary gets none.
        ControlScope.SplitMenu(
StubInvokerConditionTable.SplitMenu(Me),
            PartitionConverterConditionTable.SplitMenu(Me),
            NodeService.SplitMenu(345451))
        FunctionManager.SplitMenu(PartitionConverterConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132560) <> 0))
        ProjectSettingsConditionTable.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132564), AnchorStyles))
        GroupStack.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132568),
                IconSet.SplitMenu(132572),
                IconSet.SplitMenu(132576)))
        ImageQueue.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(
PaneOptions.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132580),
                IconSet.SplitMenu(132584),
                IconSet.SplitMenu(132588)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132592),
                IconSet.SplitMenu(132596),
                IconSet.SplitMenu(132600)))
        ToolboxEventArgs.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(132604), FlatStyle))
        MethodHelper.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132608)))
        EditorConverter.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132612),
                IconSet.SplitMenu(132616),
                IconSet.SplitMenu(132620)))
        ComponentToken.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(319173))))
        FormList.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132624), ContentAlignment))
        MenuItemCollection.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132628), IconSet.SplitMenu(132632)))
        BuilderSerializer.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), NodeService.SplitMenu(319202))
        FileConverter.SplitMenu(
PluginDictionaryConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132636), IconSet.SplitMenu(132640)))
        DeviceService.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), IconSet.SplitMenu(132644))
        StubTree.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), NodeService.SplitMenu(343757))
        DockingPaneConverter.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132648), ContentAlignment))
        FunctionManager.SplitMenu(PluginDictionaryConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132652) <> 0))
        ProjectSettingsConditionTable.SplitMenu(FileResolverConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132656), AnchorStyles))
        GroupStack.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132660),
                IconSet.SplitMenu(132664),
                IconSet.SplitMenu(132668)))
        ImageQueue.SplitMenu(FileResolverConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        ' The Dialog flag is set only on FileResolver and ViewLayout among the four.
        Dialog.SplitMenu(FileResolverConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132672) <> 0))
        ToolboxList.SplitMenu(
PaneOptions.SplitMenu(FileResolverConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132676),
                IconSet.SplitMenu(132680),
                IconSet.SplitMenu(132684)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(FileResolverConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132688),
                IconSet.SplitMenu(132692),
                IconSet.SplitMenu(132696)))
        ToolboxEventArgs.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(132700), FlatStyle))
        MethodHelper.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132704)))
        EditorConverter.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132708),
                IconSet.SplitMenu(132712),
                IconSet.SplitMenu(132716)))
        ' FileResolver's image comes from MethodSiteConditionTable, not from the resource manager
        ' like the other three.
        ComponentToken.SplitMenu(FileResolverConditionTable.SplitMenu(Me), MethodSiteConditionTable.SplitMenu)
        FormList.SplitMenu(FileResolverConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132720), ContentAlignment))
        MenuItemCollection.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132724), IconSet.SplitMenu(132728)))
        BuilderSerializer.SplitMenu(FileResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(319289))
        FileConverter.SplitMenu(
FileResolverConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132732), IconSet.SplitMenu(132736)))
        DeviceService.SplitMenu(FileResolverConditionTable.SplitMenu(Me), IconSet.SplitMenu(132740))
        StubTree.SplitMenu(FileResolverConditionTable.SplitMenu(Me), NodeService.SplitMenu(319310))
        DockingPaneConverter.SplitMenu(FileResolverConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132744), ContentAlignment))
        ControlScope.SplitMenu(
StubInvokerConditionTable.SplitMenu(Me),
            FileResolverConditionTable.SplitMenu(Me),
            NodeService.SplitMenu(345518))
        FunctionManager.SplitMenu(FileResolverConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132748) <> 0))
        ProjectSettingsConditionTable.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132752), AnchorStyles))
        GroupStack.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132756),
                IconSet.SplitMenu(132760),
                IconSet.SplitMenu(132764)))
        ImageQueue.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), MemoryHelper.SplitMenu)
        Dialog.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132768) <> 0))
        ToolboxList.SplitMenu(
PaneOptions.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132772),
                IconSet.SplitMenu(132776),
                IconSet.SplitMenu(132780)))
        RegistryType.SplitMenu(
PaneOptions.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me)),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132784),
                IconSet.SplitMenu(132788),
                IconSet.SplitMenu(132792)))
        ToolboxEventArgs.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132796), FlatStyle))
        MethodHelper.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132800)))
        EditorConverter.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132804),
                IconSet.SplitMenu(132808),
                IconSet.SplitMenu(132812)))
        ComponentToken.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(manager, NodeService.SplitMenu(319418))))
        FormList.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132816), ContentAlignment))
        MenuItemCollection.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132820), IconSet.SplitMenu(132824)))
        BuilderSerializer.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(319445))
        FileConverter.SplitMenu(
ViewLayoutConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132828), IconSet.SplitMenu(132832)))
        DeviceService.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), IconSet.SplitMenu(132836))
        StubTree.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), NodeService.SplitMenu(313004))
        DockingPaneConverter.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132840), ContentAlignment))
        ControlScope.SplitMenu(
StubInvokerConditionTable.SplitMenu(Me),
            ViewLayoutConditionTable.SplitMenu(Me),
            NodeService.SplitMenu(345605))
        FunctionManager.SplitMenu(ViewLayoutConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132844) <> 0))
        ' StubInvoker's own settings are applied after all three ControlScope links to it are
        ' made.
        XmlFileStream.SplitMenu(StubInvokerConditionTable.SplitMenu(Me), IconSet.SplitMenu(132848))
        FileStack.SplitMenu(StubInvokerConditionTable.SplitMenu(Me), IconSet.SplitMenu(132852))
        AssistantSet.SplitMenu(StubInvokerConditionTable.SplitMenu(Me), (IconSet.SplitMenu(132856) <> 0))
        FunctionSite.SplitMenu(StubInvokerConditionTable.SplitMenu(Me), IconSet.SplitMenu(132860))
        ' MemoryScope container. Its BorderStyle is cast from a table integer.
        ContextProviderConditionTable.SplitMenu(
MemoryScopeConditionTable.SplitMenu(Me),
            CType(IconSet.SplitMenu(132864), BorderStyle))
        ' ServerInfo, ImageType and ReferenceTree go into MemoryScope in that order. ServerInfo's
        ' property block follows this container's block, while the other two are configured above.
        FileInvoker.SplitMenu(
ImageService.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me)),
            ServerInfoConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me)),
            ImageTypeConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(
ImageService.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me)),
            ReferenceTreeConditionTable.SplitMenu(Me))
        ConnectionToken.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132868), DockStyle))
        MenuItemCollection.SplitMenu(
MemoryScopeConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132872), IconSet.SplitMenu(132876)))
        BuilderSerializer.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me), NodeService.SplitMenu(317592))
        FileConverter.SplitMenu(
MemoryScopeConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132880), IconSet.SplitMenu(132884)))
        DeviceService.SplitMenu(MemoryScopeConditionTable.SplitMenu(Me), IconSet.SplitMenu(132888))
        ClientSerializer.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ConnectionToken.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132892), DockStyle))
        MethodHelper.SplitMenu(
ServerInfoConditionTable.SplitMenu(Me),
            Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(132896)))
        EditorConverter.SplitMenu(
ServerInfoConditionTable.SplitMenu(Me),
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132900),
                IconSet.SplitMenu(132904),
                IconSet.SplitMenu(132908)))
        MenuItemCollection.SplitMenu(
ServerInfoConditionTable.SplitMenu(Me),
            New Point(IconSet.SplitMenu(132912), IconSet.SplitMenu(132916)))
        BuilderSerializer.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), NodeService.SplitMenu(345688))
        FileConverter.SplitMenu(
ServerInfoConditionTable.SplitMenu(Me),
            New Size(IconSet.SplitMenu(132920), IconSet.SplitMenu(132924)))
        DeviceService.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), IconSet.SplitMenu(132928))
        PartitionScope.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), NodeService.SplitMenu(345721))
        ContextCollection.SplitMenu(ServerInfoConditionTable.SplitMenu(Me), CType(IconSet.SplitMenu(132932), ContentAlignment))
        ' Form-level settings start here. DialogEditor, the first child of PackageTable, is passed
        ' to the form, so it must already exist from the creation phase.
        ActivitySet.ClearContext(Me, DialogEditorConditionTable.SplitMenu(Me))
        ' Two floats are combined into a SizeF. The integer on the next line is cast to
        ' AutoScaleMode.
        Pciture.SplitMenu(Me, New SizeF(IconSet.ebf(132936), IconSet.ebf(132940)))
        PluginContext.SplitMenu(Me, CType(IconSet.SplitMenu(132944), AutoScaleMode))
        ServerAttribute.SplitMenu(
Me,
            OptionsDesigner.SplitMenu(
                IconSet.SplitMenu(132948),
                IconSet.SplitMenu(132952),
                IconSet.SplitMenu(132956)))
        EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(132960), IconSet.SplitMenu(132964)))
        ' Seven controls are attached directly to the form in this order: MemoryScope first,
        ' PackageTable last. The grid and the four anchored controls sit on the form itself, not
        ' inside PackageTable.
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), MemoryScopeConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), PartitionConverterConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), PluginDictionaryConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), FileResolverConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), ViewLayoutConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), PackageAttributeConditionTable.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), PackageTableConditionTable.SplitMenu(Me))
        PathLayout.SplitMenu(Me, (IconSet.SplitMenu(132968) <> 0))
        ConfigSerializer.SplitMenu(Me, (IconSet.SplitMenu(132972) <> 0))
        FunctionCollection.SplitMenu(Me, (IconSet.SplitMenu(132976) <> 0))
        StreamListConditionTable.SplitMenu(Me, New Size(IconSet.SplitMenu(132980), IconSet.SplitMenu(132984)))
        BuilderSerializer.ClearContext(Me, NodeService.SplitMenu(345752))
        GroupService.SplitMenu(Me, (IconSet.SplitMenu(132988) <> 0))
        OptionsSerializer.SplitMenu(Me, (IconSet.SplitMenu(132992) <> 0))
        ' The start position is cast to FormStartPosition. The name string, and after it the text,
        ' are set for the form from string keys.
        MethodStack.ClearContext(Me, CType(IconSet.SplitMenu(132996), FormStartPosition))
        NodeResolver.SplitMenu(Me, NodeService.SplitMenu(345777))
        ' Closing group, mirroring the opening calls in the same order. Each flag comes from a
        ' table integer compared with zero. PackageTable also gets OutlineSettings.ClearContext
        ' between its DatabaseScope call and the grid's FileTableConditionTable call.
        DatabaseScope.ClearContext(PackageTableConditionTable.SplitMenu(Me), IconSet.SplitMenu(133000) <> 0)
        OutlineSettings.ClearContext(PackageTableConditionTable.SplitMenu(Me))
        FileTableConditionTable.SplitMenu(PackageAttributeConditionTable.SplitMenu(Me))
        DatabaseScope.ClearContext(ImageConverterConditionTable.SplitMenu(Me), IconSet.SplitMenu(133004) <> 0)
        DatabaseScope.ClearContext(NodeTableConditionTable.SplitMenu(Me), IconSet.SplitMenu(133008) <> 0)
        DatabaseScope.ClearContext(MemoryScopeConditionTable.SplitMenu(Me), IconSet.SplitMenu(133012) <> 0)
        DatabaseScope.SplitMenu(Me, IconSet.SplitMenu(133016) <> 0)
    End Sub
End Class
End Namespace
