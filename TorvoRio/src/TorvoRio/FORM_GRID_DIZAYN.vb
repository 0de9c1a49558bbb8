Imports ElleFen

Namespace TorvoRio
Partial Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the whole window in one pass: the controls, the two grids with their columns and
    ''' cell styles, then the form itself. Every value is read from IconSet or NodeService by key or
    ''' from a shared member, never written as a literal, so changing a setting means finding the
    ''' key at the matching call. DebuggerStepThrough makes the debugger step over this method
    ''' rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = ControlSet.SplitMenu
        ' Built once and reused by the six matching controls at 73, 90, 107, 124, 141 and 158.
        ' Each of them picks its own entry with a different NodeService key.
        Dim m_PHONE_IMAGE2 = TextFileCollection.SplitMenu(StoreInfo.SplitMenu(SolutionAttributePartitionSettings.SplitMenu))
        Dim m_ImageElement6 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_ReferenceLayoutElement5 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_ActivityLayoutElement4 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_EditorWrapperSetElement3 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_DomainAttributeElement2 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_ArchiveServicenputElement As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_NoderDesignerElement2 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_TemplateEngineElement2 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_DesignerComponentElement As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu
        Dim m_CONDITION_ENGINE2 As DataGridViewCellStyle = AddinConverterConditionTable.SplitMenu

        ' Each call here passes Me and a value. The rest of the method reads these back with the
        ' one-argument call of the same name, so this block has to run before any of those reads.
        DeviceTypeToolboxLayout.SplitMenu(Me, ElleFen.Queue.SplitMenu)
        ActivityLayoutToolboxLayout.SplitMenu(Me, ProjectStack.SplitMenu)
        StoreTypeToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        BuilderToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        XmlFileConverterToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        MenuItemFactoryToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        ActivatorResolverToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        ProcessTokenToolboxLayout.SplitMenu(Me, TextFileFactory.SplitMenu)
        VectorAttributeToolboxLayout.SplitMenu(Me, FileDictionary.SplitMenu)
        ActionResolverToolboxLayout.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ActivityManagerToolboxLayout.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        PageDesignerToolboxLayout.SplitMenu(Me, FileDictionary.SplitMenu)
        TemplateDesignerToolboxLayout.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        PageServiceToolboxLayout.SplitMenu(Me, ReferenceLayoutConditionTable.SplitMenu)
        ToolboxAttributeToolboxLayout.SplitMenu(Me, BookmarkLoader.SplitMenu(components))
        FileInfoToolboxLayout.SplitMenu(Me, ProcessTreeConditionTable.SplitMenu(components))
        StreamStack.ClearContext(DirectoryProviderToolboxLayout.SplitMenu(Me))
        FunctionLayoutConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me))
        FunctionLayoutConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me))
        StreamStack.SplitMenu(Me)
        ClientSerializer.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(251860), IconSet.SplitMenu(251864), IconSet.SplitMenu(251868)))
        DirectoryTree.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251872))
        FileInvoker.SplitMenu(ImageService.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me)), PcitureInvokerToolboxLayout.SplitMenu(Me))
        ConnectionToken.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251876))
        MenuItemCollection.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(251880), IconSet.SplitMenu(251884)))
        BuilderSerializer.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(314388))
        FileConverter.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(251888), IconSet.SplitMenu(251892)))
        DeviceService.SplitMenu(DirectoryProviderToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251896))

        ClientSerializer.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), DatabaseQueue.SplitMenu)
        ConnectionToken.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251900))
        ' NodeScopeConditionTable gets the same NodeService(74561) first argument here and in
        ' every later call of it, and reads its second value with IconSet.ebf instead of
        ' IconSet.SplitMenu. A change meant for all controls has to be repeated at each call, and
        ' the ebf accessor kept in that position.
        MethodHelper.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(251904), IconSet.SplitMenu(251908), IconSet.SplitMenu(251912), IconSet.SplitMenu(251916)))
        EditorConverter.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), EditorTable.SplitMenu)
        MenuItemCollection.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(251920), IconSet.SplitMenu(251924)))
        BuilderSerializer.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(348647))
        FileConverter.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(251928), IconSet.SplitMenu(251932)))
        DeviceService.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251936))
        PartitionScope.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423753))
        ContextCollection.SplitMenu(PcitureInvokerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251940))

        GroupStack.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(251944), IconSet.SplitMenu(251948), IconSet.SplitMenu(251952)))
        ImageQueue.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(251956), IconSet.SplitMenu(251960), IconSet.SplitMenu(251964)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(251968), IconSet.SplitMenu(251972), IconSet.SplitMenu(251976)))
        ToolboxEventArgs.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(251980))
        MethodHelper.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(251984), IconSet.SplitMenu(251988), IconSet.SplitMenu(251992), IconSet.SplitMenu(251996)))
        EditorConverter.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252000), IconSet.SplitMenu(252004), IconSet.SplitMenu(252008)))
        ComponentToken.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(423780))))
        FormList.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252012))
        MenuItemCollection.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252016), IconSet.SplitMenu(252020)))
        BuilderSerializer.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423819))
        FileConverter.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252024), IconSet.SplitMenu(252028)))
        DeviceService.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252032))
        StubTree.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423846))
        DockingPaneConverter.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252036))
        ' The Boolean comes from comparing an IconSet value with zero, so any nonzero value gives
        ' True. The same holds for every "<> 0" argument in this method.
        FunctionManager.SplitMenu(ResourceDesignerToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252040) <> 0)

        GroupStack.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252044), IconSet.SplitMenu(252048), IconSet.SplitMenu(252052)))
        ImageQueue.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(ConditionToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252056), IconSet.SplitMenu(252060), IconSet.SplitMenu(252064)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(ConditionToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252068), IconSet.SplitMenu(252072), IconSet.SplitMenu(252076)))
        ToolboxEventArgs.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252080))
        MethodHelper.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252084), IconSet.SplitMenu(252088), IconSet.SplitMenu(252092), IconSet.SplitMenu(252096)))
        EditorConverter.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252100), IconSet.SplitMenu(252104), IconSet.SplitMenu(252108)))
        ComponentToken.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(423861))))
        FormList.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252112))
        MenuItemCollection.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252116), IconSet.SplitMenu(252120)))
        BuilderSerializer.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423898))
        FileConverter.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252124), IconSet.SplitMenu(252128)))
        DeviceService.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252132))
        StubTree.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423923))
        DockingPaneConverter.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252136))
        FunctionManager.SplitMenu(ConditionToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252140) <> 0)

        GroupStack.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252144), IconSet.SplitMenu(252148), IconSet.SplitMenu(252152)))
        ImageQueue.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252156), IconSet.SplitMenu(252160), IconSet.SplitMenu(252164)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252168), IconSet.SplitMenu(252172), IconSet.SplitMenu(252176)))
        ToolboxEventArgs.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252180))
        MethodHelper.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252184), IconSet.SplitMenu(252188), IconSet.SplitMenu(252192), IconSet.SplitMenu(252196)))
        EditorConverter.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252200), IconSet.SplitMenu(252204), IconSet.SplitMenu(252208)))
        ComponentToken.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(317026))))
        FormList.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252212))
        MenuItemCollection.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252216), IconSet.SplitMenu(252220)))
        BuilderSerializer.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(317065))
        FileConverter.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252224), IconSet.SplitMenu(252228)))
        DeviceService.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252232))
        StubTree.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(317092))
        DockingPaneConverter.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252236))
        FunctionManager.SplitMenu(DialogTreeToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252240) <> 0)

        GroupStack.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252244), IconSet.SplitMenu(252248), IconSet.SplitMenu(252252)))
        ImageQueue.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252256), IconSet.SplitMenu(252260), IconSet.SplitMenu(252264)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252268), IconSet.SplitMenu(252272), IconSet.SplitMenu(252276)))
        ToolboxEventArgs.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252280))
        MethodHelper.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252284), IconSet.SplitMenu(252288), IconSet.SplitMenu(252292), IconSet.SplitMenu(252296)))
        EditorConverter.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252300), IconSet.SplitMenu(252304), IconSet.SplitMenu(252308)))
        ComponentToken.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(423938))))
        FormList.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252312))
        MenuItemCollection.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252316), IconSet.SplitMenu(252320)))
        BuilderSerializer.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(423971))
        FileConverter.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252324), IconSet.SplitMenu(252328)))
        DeviceService.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252332))
        StubTree.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(378409))
        DockingPaneConverter.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252336))
        FunctionManager.SplitMenu(ViewSettingsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252340) <> 0)

        GroupStack.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252344), IconSet.SplitMenu(252348), IconSet.SplitMenu(252352)))
        ImageQueue.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252356), IconSet.SplitMenu(252360), IconSet.SplitMenu(252364)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252368), IconSet.SplitMenu(252372), IconSet.SplitMenu(252376)))
        ToolboxEventArgs.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252380))
        MethodHelper.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252384), IconSet.SplitMenu(252388), IconSet.SplitMenu(252392), IconSet.SplitMenu(252396)))
        EditorConverter.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252400), IconSet.SplitMenu(252404), IconSet.SplitMenu(252408)))
        ComponentToken.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(423992))))
        FormList.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252412))
        MenuItemCollection.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252416), IconSet.SplitMenu(252420)))
        BuilderSerializer.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424041))
        FileConverter.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252424), IconSet.SplitMenu(252428)))
        DeviceService.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252432))
        StubTree.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424078))
        DockingPaneConverter.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252436))
        FunctionManager.SplitMenu(SolutionFactoryToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252440) <> 0)

        GroupStack.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252444), IconSet.SplitMenu(252448), IconSet.SplitMenu(252452)))
        ImageQueue.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), MemoryHelper.SplitMenu)
        ToolboxList.SplitMenu(PaneOptions.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252456), IconSet.SplitMenu(252460), IconSet.SplitMenu(252464)))
        RegistryType.SplitMenu(PaneOptions.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252468), IconSet.SplitMenu(252472), IconSet.SplitMenu(252476)))
        ToolboxEventArgs.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252480))
        MethodHelper.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), NodeScopeConditionTable.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252484), IconSet.SplitMenu(252488), IconSet.SplitMenu(252492), IconSet.SplitMenu(252496)))
        EditorConverter.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), OptionsDesigner.SplitMenu(IconSet.SplitMenu(252500), IconSet.SplitMenu(252504), IconSet.SplitMenu(252508)))
        ComponentToken.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), ReferenceAttributePartitionSettings.SplitMenu(PathCollection.SplitMenu(m_PHONE_IMAGE2, NodeService.SplitMenu(424089))))
        FormList.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252512))
        MenuItemCollection.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252516), IconSet.SplitMenu(252520)))
        BuilderSerializer.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424140))
        FileConverter.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252524), IconSet.SplitMenu(252528)))
        DeviceService.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252532))
        StubTree.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(319219))
        DockingPaneConverter.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252536))
        FunctionManager.SplitMenu(BuilderStackToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252540) <> 0)

        ComponentOptionsConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252544) <> 0)
        FormHelperConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252548) <> 0)
        ConfigLoaderConditionTable.SplitMenu(m_ImageElement6, StoreInvokerConditionTable.SplitMenu)
        ' Deployment takes the same NodeService(74561) first argument as the
        ' NodeScopeConditionTable calls above, with an ebf value second.
        FunctionEventArgs.SplitMenu(m_ImageElement6, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252552)))
        CommandFactoryConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), m_ImageElement6)
        ConditionStreamConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252556))
        ControlInvoker.SplitMenu(m_ReferenceLayoutElement5, IconSet.SplitMenu(252560))
        ConfigLoaderConditionTable.SplitMenu(m_ReferenceLayoutElement5, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_ReferenceLayoutElement5, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252564)))
        StoreProviderConditionTable.SplitMenu(m_ReferenceLayoutElement5, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_ReferenceLayoutElement5, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_ReferenceLayoutElement5, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_ReferenceLayoutElement5, IconSet.SplitMenu(252568))
        ActivatorSetConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), m_ReferenceLayoutElement5)
        TemplateServiceConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252572))
        MenuItemResolverConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252576))
        Dim m_PHONE_IMAGE3 = OutlineOptions.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me))
        ' The holder's size comes from key 252580, and its two slots from keys 252584 and 252588.
        ' Adding a third column means raising the size value and adding a slot, and all three keys
        ' have to stay consistent with one another.
        Dim m_FileHelper1 = ProcessInfoPartitionSettings.SplitMenu(IconSet.SplitMenu(252580))
        m_FileHelper1(IconSet.SplitMenu(252584)) = EmulatorLayoutToolboxLayout.SplitMenu(Me)
        m_FileHelper1(IconSet.SplitMenu(252588)) = ActivatorEditorToolboxLayout.SplitMenu(Me)
        StoreTokenConditionTable.SplitMenu(m_PHONE_IMAGE3, m_FileHelper1)
        ControlInvoker.SplitMenu(m_ActivityLayoutElement4, IconSet.SplitMenu(252592))
        ConfigLoaderConditionTable.SplitMenu(m_ActivityLayoutElement4, DeploymentTableConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_ActivityLayoutElement4, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252596)))
        StoreProviderConditionTable.SplitMenu(m_ActivityLayoutElement4, ControlEditorConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_ActivityLayoutElement4, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_ActivityLayoutElement4, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_ActivityLayoutElement4, IconSet.SplitMenu(252600))
        MenuDictionaryConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), m_ActivityLayoutElement4)
        SymbolConverterConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252604) <> 0)
        PackageConverterConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), LineStack.SplitMenu)
        MenuItemCollection.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252608), IconSet.SplitMenu(252612)))
        AspectScopeConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252616) <> 0)
        BuilderSerializer.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424179))
        DomainSerializerConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252620) <> 0)
        ControlInvoker.SplitMenu(m_EditorWrapperSetElement3, IconSet.SplitMenu(252624))
        ConfigLoaderConditionTable.SplitMenu(m_EditorWrapperSetElement3, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_EditorWrapperSetElement3, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252628)))
        StoreProviderConditionTable.SplitMenu(m_EditorWrapperSetElement3, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_EditorWrapperSetElement3, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_EditorWrapperSetElement3, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_EditorWrapperSetElement3, IconSet.SplitMenu(252632))
        ControlConverterConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), m_EditorWrapperSetElement3)
        EmulatorTypeConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252636))
        QueueInvokerConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252640))
        ConfigLoaderConditionTable.SplitMenu(m_DomainAttributeElement2, EditorTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_DomainAttributeElement2, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252644)))
        ProcessHelperConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), m_DomainAttributeElement2)
        ' Both this line and the next set values on the same object that
        ' VectorSerializerConditionTable returns for the grid, not on the grid itself.
        ConditionSite.SplitMenu(VectorSerializerConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(252648))
        NetworkEventArgs.SplitMenu(VectorSerializerConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(252652))
        PackageServiceConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252656))
        FileConverter.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252660), IconSet.SplitMenu(252664)))
        DeviceService.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252668))

        ' First column of the first grid.
        DomainAttributeConditionTable.SplitMenu(EmulatorLayoutToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424196))
        XmlFileEventArgsConditionTable.SplitMenu(EmulatorLayoutToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(319084))
        AssemblyOptionsConditionTable.SplitMenu(EmulatorLayoutToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252672) <> 0)

        DomainAttributeConditionTable.SplitMenu(ActivatorEditorToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424207))
        XmlFileEventArgsConditionTable.SplitMenu(ActivatorEditorToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(365366))
        AssemblyOptionsConditionTable.SplitMenu(ActivatorEditorToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252676) <> 0)
        ActivatorDesigner.SplitMenu(ActivatorEditorToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252680))

        ComponentOptionsConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252684) <> 0)
        FormHelperConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252688) <> 0)
        ConfigLoaderConditionTable.SplitMenu(m_ArchiveServicenputElement, StoreInvokerConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_ArchiveServicenputElement, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252692)))
        CommandFactoryConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), m_ArchiveServicenputElement)
        ConditionStreamConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252696))
        ControlInvoker.SplitMenu(m_NoderDesignerElement2, IconSet.SplitMenu(252700))
        ConfigLoaderConditionTable.SplitMenu(m_NoderDesignerElement2, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_NoderDesignerElement2, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252704)))
        StoreProviderConditionTable.SplitMenu(m_NoderDesignerElement2, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_NoderDesignerElement2, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_NoderDesignerElement2, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_NoderDesignerElement2, IconSet.SplitMenu(252708))
        ActivatorSetConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), m_NoderDesignerElement2)
        TemplateServiceConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252712))
        MenuItemResolverConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252716))
        Dim m_NoderDesignerElement = OutlineOptions.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me))
        ' m_TemplateEngineElement is the indexable holder for the second grid's two columns, while
        ' m_TemplateEngineElement2 is a cell style. The suffix is the only difference, so check it
        ' when editing either one.
        Dim m_TemplateEngineElement = ProcessInfoPartitionSettings.SplitMenu(IconSet.SplitMenu(252720))
        m_TemplateEngineElement(IconSet.SplitMenu(252724)) = XmlFileContextToolboxLayout.SplitMenu(Me)
        m_TemplateEngineElement(IconSet.SplitMenu(252728)) = PluginServiceToolboxLayout.SplitMenu(Me)
        StoreTokenConditionTable.SplitMenu(m_NoderDesignerElement, m_TemplateEngineElement)
        ControlInvoker.SplitMenu(m_TemplateEngineElement2, IconSet.SplitMenu(252732))
        ConfigLoaderConditionTable.SplitMenu(m_TemplateEngineElement2, DeploymentTableConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_TemplateEngineElement2, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252736)))
        StoreProviderConditionTable.SplitMenu(m_TemplateEngineElement2, ControlEditorConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_TemplateEngineElement2, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_TemplateEngineElement2, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_TemplateEngineElement2, IconSet.SplitMenu(252740))
        MenuDictionaryConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), m_TemplateEngineElement2)
        SymbolConverterConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252744) <> 0)
        PackageConverterConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), LineStack.SplitMenu)
        MenuItemCollection.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), New Point(IconSet.SplitMenu(252748), IconSet.SplitMenu(252752)))
        AspectScopeConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252756) <> 0)
        BuilderSerializer.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424232))
        DomainSerializerConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252760) <> 0)
        ControlInvoker.SplitMenu(m_DesignerComponentElement, IconSet.SplitMenu(252764))
        ConfigLoaderConditionTable.SplitMenu(m_DesignerComponentElement, DockingPaneFactoryConditionTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_DesignerComponentElement, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252768)))
        StoreProviderConditionTable.SplitMenu(m_DesignerComponentElement, StubCollectionConditionTable.SplitMenu)
        ConfigScopeConditionTable.SplitMenu(m_DesignerComponentElement, ActivityLoaderConditionTable.SplitMenu)
        MenuConditionTable.SplitMenu(m_DesignerComponentElement, DatabaseOptionsConditionTable.SplitMenu)
        CommandOptionsConditionTable.SplitMenu(m_DesignerComponentElement, IconSet.SplitMenu(252772))
        ControlConverterConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), m_DesignerComponentElement)
        EmulatorTypeConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252776))
        QueueInvokerConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252780))
        ConfigLoaderConditionTable.SplitMenu(m_CONDITION_ENGINE2, EditorTable.SplitMenu)
        FunctionEventArgs.SplitMenu(m_CONDITION_ENGINE2, Deployment.SplitMenu(NodeService.SplitMenu(74561), IconSet.ebf(252784)))
        ProcessHelperConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), m_CONDITION_ENGINE2)
        ConditionSite.SplitMenu(VectorSerializerConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(252788))
        NetworkEventArgs.SplitMenu(VectorSerializerConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me)), IconSet.SplitMenu(252792))
        PackageServiceConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252796))
        FileConverter.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), New Size(IconSet.SplitMenu(252800), IconSet.SplitMenu(252804)))
        DeviceService.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252808))

        DomainAttributeConditionTable.SplitMenu(XmlFileContextToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424196))
        XmlFileEventArgsConditionTable.SplitMenu(XmlFileContextToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(365381))
        AssemblyOptionsConditionTable.SplitMenu(XmlFileContextToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252812) <> 0)

        DomainAttributeConditionTable.SplitMenu(PluginServiceToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(424249))
        XmlFileEventArgsConditionTable.SplitMenu(PluginServiceToolboxLayout.SplitMenu(Me), NodeService.SplitMenu(403492))
        AssemblyOptionsConditionTable.SplitMenu(PluginServiceToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252816) <> 0)
        ActivatorDesigner.SplitMenu(PluginServiceToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252820))

        AddinProviderToolboxLayout.SplitMenu(ReferenceSiteToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252824))
        AssistantSet.SplitMenu(ReferenceSiteToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252828) <> 0)
        ContextDictionaryToolboxLayout.SplitMenu(ReferenceSiteToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252832))

        AddinConverterToolboxLayout.SplitMenu(EmulatorToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252836))
        ' The form's own settings start here. The SizeF is built from two ebf values, not
        ' SplitMenu values.
        Pciture.SplitMenu(Me, New SizeF(IconSet.ebf(252840), IconSet.ebf(252844)))
        PluginContext.SplitMenu(Me, IconSet.SplitMenu(252848))
        ServerAttribute.SplitMenu(Me, OptionsDesigner.SplitMenu(IconSet.SplitMenu(252852), IconSet.SplitMenu(252856), IconSet.SplitMenu(252860)))
        EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(252864), IconSet.SplitMenu(252868)))
        ' The nine controls are handed to the form's collection in this fixed order: the two grids
        ' first, then the six matching blocks, and DirectoryProvider last. PcitureInvoker,
        ' ReferenceSite and Emulator are configured above but are not in this list.
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), ContextQueueToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), BitmapEventArgsToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), SolutionFactoryToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), BuilderStackToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), ViewSettingsToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), DialogTreeToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), ConditionToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), ResourceDesignerToolboxLayout.SplitMenu(Me))
        FileInvoker.SplitMenu(ImageService.ClearContext(Me), DirectoryProviderToolboxLayout.SplitMenu(Me))
        ToolbarFactory.ClearContext(Me, IconSet.SplitMenu(252872))
        ConfigSerializer.SplitMenu(Me, IconSet.SplitMenu(252876) <> 0)
        FunctionCollection.SplitMenu(Me, IconSet.SplitMenu(252880) <> 0)
        ' For its own NodeService key the form uses BuilderSerializer.ClearContext, not the
        ' SplitMenu call the controls use.
        BuilderSerializer.ClearContext(Me, NodeService.SplitMenu(424292))
        GroupService.SplitMenu(Me, IconSet.SplitMenu(252884) <> 0)
        OptionsSerializer.SplitMenu(Me, IconSet.SplitMenu(252888) <> 0)
        MethodStack.ClearContext(Me, IconSet.SplitMenu(252892))

        DatabaseScope.ClearContext(DirectoryProviderToolboxLayout.SplitMenu(Me), IconSet.SplitMenu(252896) <> 0)
        FileTableConditionTable.SplitMenu(BitmapEventArgsToolboxLayout.SplitMenu(Me))
        FileTableConditionTable.SplitMenu(ContextQueueToolboxLayout.SplitMenu(Me))
        DatabaseScope.SplitMenu(Me, IconSet.SplitMenu(252900) <> 0)
    End Sub

End Class
End Namespace
