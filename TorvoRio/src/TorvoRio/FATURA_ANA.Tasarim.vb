Namespace TorvoRio
Partial Public Class FATURA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole invoice screen in one pass. It creates every component and stores it on the
    ''' form, styles the line grid and its columns, and lays out the controls passed into
    ''' ActionSettings. It then fills the three toolstrips and their nested item lists, and finally
    ''' applies form-wide size, scaling and start position. Nothing here checks whether it has
    ''' already run, so it is meant to be called once per form instance. DebuggerStepThrough makes
    ''' the debugger step over this method instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        ' This has to stay first. The field it sets is passed to four creation calls below, and
        ' moving this line after them would hand those calls whatever the field held before.
        nextVersion = Global.ElleFen.ControlSet.SplitMenu()
        ' Nine separate style variables, each configured once and handed to one owner. Styles one
        ' to five go to the grid object and styles six to nine to individual grid columns. Every
        ' style gets all of its settings above the call that hands it over, and new settings
        ' should follow that pattern.
        Dim cellStyle1 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle2 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle3 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle4 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle5 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle6 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle7 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle8 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim cellStyle9 As DataGridViewCellStyle = Global.ElleFen.AddinConverterConditionTable.SplitMenu()
        ' Created once and shared by every PathCollection lookup further down, for controls and
        ' toolstrip items alike. It must stay above the first of those lookups.
        Dim resources As System.ComponentModel.ComponentResourceManager = Global.ElleFen.TextFileCollection.SplitMenu(Global.ElleFen.StoreInfo.SplitMenu(Global.ElleFen.EditorProviderCommandManager.SplitMenu()))
        ' Creation block. Each name here is given Me and a freshly produced object, and every
        ' later call that passes that same name Me alone reaches that component. This block
        ' therefore has to stay ahead of all configuration, and a new component needs its entry
        ' here before its first one-argument use.
        Global.ElleFen.PathLayoutToolboxLayout.SplitMenu(Me, Global.ElleFen.FileDictionary.SplitMenu())
        Global.ElleFen.ConfigSerializerToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.FunctionCollectionToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.GroupServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.OptionsSerializerToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.CommandLayoutToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.DatabaseScopeToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.OutlineSettingsToolboxLayout.SplitMenu(Me, Global.ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        Global.ElleFen.FormFactoryToolboxLayout.SplitMenu(Me, Global.ElleFen.Queue.SplitMenu())
        Global.ElleFen.AssistantTypeToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.VectorServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.ToolbarStackToolboxLayout.SplitMenu(Me, Global.ElleFen.ProjectStack.SplitMenu())
        Global.ElleFen.DomainInvokerToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.ProjectHelperToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.ToolbarCollectionToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.WindowSetToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.VectorInfoToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.AssemblyCollectionToolboxLayout.SplitMenu(Me, Global.ElleFen.TextFileFactory.SplitMenu())
        Global.ElleFen.SolutionProviderToolboxLayout.SplitMenu(Me, Global.ElleFen.ProjectStack.SplitMenu())
        ' nextVersion is the argument here and in three more creation calls below. All four depend
        ' on it being set at the very top.
        Global.ElleFen.PluginSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        Global.ElleFen.FormTableToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.RegistryDictionaryToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.StubServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.IconContextToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.LineAttributeToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.AddinDictionaryToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ResourceCollectionToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.BuilderTokenToolboxLayout.SplitMenu(Me, Global.ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        Global.ElleFen.ReferenceDictionaryToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.FormDictionaryToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ControlTypeToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.WindowLoaderToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.OptionsResolverToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.MenuLayoutToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.MenuItemEventArgsToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ActionAttributeToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.AspectContextToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.TextFileSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.FunctionFactoryToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ControlSettingsToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.DirectoryListToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.RegistryLayoutToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.MethodConverterToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.DockingPaneEventArgsToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.PcitureManagerToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.VectorProviderToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ToolbarToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.CommandSettingsToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.ImageInvokerToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.SolutionTreeToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.ConditionAttributeToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.QueueOptionsToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.TreeNodeSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.PathOptionsToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.QueueLoaderToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.AssistantServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.AssistantSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ActivityInfoToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ProjectTypeToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.DockingPaneQueueToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.DeviceLoaderToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.SelectionListToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.DriveDesignerToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ActivatorServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.EditorEventArgsToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.DiskTokenToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.FormCollectionToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.TemplateHelperToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.SymbolTokenToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.PaneServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        Global.ElleFen.MenuItemSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.OptionsScopeToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.VectorSiteToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.AddinServiceToolboxLayout.SplitMenu(Me, Global.ElleFen.DialogStackConditionTable.SplitMenu())
        Global.ElleFen.PartitionOptionsToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        Global.ElleFen.ClientTokenToolboxLayout.SplitMenu(Me, Global.ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ' The fourth reader of nextVersion, this time through BookmarkLoader instead of
        ' ImageFactoryConditionTable.
        Global.ElleFen.AspectFactoryToolboxLayout.SplitMenu(Me, Global.ElleFen.BookmarkLoader.SplitMenu(nextVersion))
        Global.ElleFen.DiskLayoutToolboxLayout.SplitMenu(Me, Global.ElleFen.Queue.SplitMenu())
        ' Each of these three gets its own New ContextManager, so the three never share one
        ' instance.
        Global.ElleFen.GroupResolverToolboxLayout.SplitMenu(Me, New Global.ElleFen.ContextManager())
        Global.ElleFen.EditorHelperToolboxLayout.SplitMenu(Me, New Global.ElleFen.ContextManager())
        Global.ElleFen.ProjectResolverToolboxLayout.SplitMenu(Me, New Global.ElleFen.ContextManager())
        ' The last creation call. Configuration starts right after it, so a component added later
        ' must still be created above this point.
        Global.ElleFen.ResourceListToolboxLayout.SplitMenu(Me, Global.ElleFen.BookmarkAttribute.SplitMenu())
        ' Opens a bracket around the grid object that the call on the same grid object near the
        ' end closes. New grid settings belong between the two so they fall inside it.
        Global.ElleFen.FunctionLayoutConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me))
        ' Each of these five objects is passed again, in the same order, to
        ' DatabaseScope.ClearContext at the end of the method. A sixth object handled this way
        ' needs a matching call in both places.
        Global.ElleFen.StreamStack.ClearContext(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.StreamStack.ClearContext(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.StreamStack.ClearContext(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me))
        Global.ElleFen.StreamStack.ClearContext(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me))
        Global.ElleFen.StreamStack.ClearContext(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me))
        ' The form-level counterpart of the five calls above. It is matched by
        ' DatabaseScope.SplitMenu on Me as the very last step.
        Global.ElleFen.StreamStack.SplitMenu(Me)
        ' Every "<> 0" test in this method turns an Integer into a Boolean. Zero gives False, and
        ' any other value, negative ones included, gives True.
        Global.ElleFen.ComponentOptionsConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302564) <> 0)
        Global.ElleFen.FormHelperConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302568) <> 0)
        ' Grid style one gets its settings in these two calls and is handed to the grid right
        ' after. Like style five and style seven, it carries no alignment. Styles two, three,
        ' four, six, eight and nine do.
        Global.ElleFen.ConfigLoaderConditionTable.SplitMenu(cellStyle1, Global.ElleFen.StoreInvokerConditionTable.SplitMenu())
        ' Every call of this shape in the method passes the same NodeService result as its first
        ' argument and an ebf result as its second. All of them therefore share the first value
        ' and differ only in the second.
        Global.ElleFen.FunctionEventArgs.SplitMenu(cellStyle1, Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302572)))
        Global.ElleFen.CommandFactoryConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), cellStyle1)
        ' CType to an enum does not check the Integer against the declared members. AnchorStyles
        ' is a flags enum, so combinations such as Top Or Left are valid values here too.
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302576), AnchorStyles))
        ' BorderStyle has None, FixedSingle and Fixed3D. An Integer outside those passes through
        ' the cast without an exception.
        Global.ElleFen.ConditionStreamConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302580), BorderStyle))
        ' The alignment cast is unchecked like the others, so the IconSet value must already be a
        ' valid DataGridViewContentAlignment.
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle2, CType(Global.ElleFen.IconSet.SplitMenu(302584), DataGridViewContentAlignment))
        ' Styles two and four draw on the same DockingPaneFactoryConditionTable and
        ' StubCollectionConditionTable calls. Style three takes DeploymentTableConditionTable and
        ' ControlEditorConditionTable instead. Two and four therefore differ only in the IconSet
        ' values read for them.
        Global.ElleFen.ConfigLoaderConditionTable.SplitMenu(cellStyle2, Global.ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        Global.ElleFen.FunctionEventArgs.SplitMenu(cellStyle2, Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302588)))
        Global.ElleFen.StoreProviderConditionTable.SplitMenu(cellStyle2, Global.ElleFen.StubCollectionConditionTable.SplitMenu())
        Global.ElleFen.ConfigScopeConditionTable.SplitMenu(cellStyle2, Global.ElleFen.ActivityLoaderConditionTable.SplitMenu())
        Global.ElleFen.MenuConditionTable.SplitMenu(cellStyle2, Global.ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ' DataGridViewTriState has NotSet, True and False. The Integer has to map to one of them
        ' for the setting to mean anything.
        Global.ElleFen.CommandOptionsConditionTable.SplitMenu(cellStyle2, CType(Global.ElleFen.IconSet.SplitMenu(302592), DataGridViewTriState))
        ' Style two is complete here and goes to the grid through ActivatorSetConditionTable. Any
        ' setting added for style two belongs above this line.
        Global.ElleFen.ActivatorSetConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), cellStyle2)
        Global.ElleFen.TemplateServiceConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302596))
        ' The header height sizing mode is cast from an Integer like every enum in this method. A
        ' changed IconSet value changes the mode with no compile-time check.
        Global.ElleFen.MenuItemResolverConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302600), DataGridViewColumnHeadersHeightSizeMode))
        ' The grid's column collection is taken once and handed, together with the array below, to
        ' a single call.
        Dim gridColumns As DataGridViewColumnCollection = Global.ElleFen.OutlineOptions.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me))
        ' The array comes from a call that takes one IconSet value. Each index below must be less
        ' than its length, or the assignment throws IndexOutOfRangeException. A slot left
        ' unassigned stays Nothing, and two equal indices would make one column replace another.
        Dim columnArray As DataGridViewColumn() = Global.ElleFen.ProcessInfoPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302604))
        ' Seven columns go into the array: FileSite, ProjectService, GroupFactory, RegistryStack,
        ' FileContext, PcitureToken and Toolbox. These same seven are configured one by one
        ' further down, so a new column needs both a slot here and its own settings there.
        columnArray(Global.ElleFen.IconSet.SplitMenu(302608)) = Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302612)) = Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302616)) = Global.ElleFen.GroupFactoryToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302620)) = Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302624)) = Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302628)) = Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me)
        columnArray(Global.ElleFen.IconSet.SplitMenu(302632)) = Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me)
        ' Hands the full array over in one call, so it has to follow all seven slot assignments.
        Global.ElleFen.StoreTokenConditionTable.SplitMenu(gridColumns, columnArray)
        ' Style three gets the same kinds of settings as style two, in the same order, from partly
        ' different sources.
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle3, CType(Global.ElleFen.IconSet.SplitMenu(302636), DataGridViewContentAlignment))
        Global.ElleFen.ConfigLoaderConditionTable.SplitMenu(cellStyle3, Global.ElleFen.DeploymentTableConditionTable.SplitMenu())
        Global.ElleFen.FunctionEventArgs.SplitMenu(cellStyle3, Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302640)))
        Global.ElleFen.StoreProviderConditionTable.SplitMenu(cellStyle3, Global.ElleFen.ControlEditorConditionTable.SplitMenu())
        Global.ElleFen.ConfigScopeConditionTable.SplitMenu(cellStyle3, Global.ElleFen.ActivityLoaderConditionTable.SplitMenu())
        Global.ElleFen.MenuConditionTable.SplitMenu(cellStyle3, Global.ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        Global.ElleFen.CommandOptionsConditionTable.SplitMenu(cellStyle3, CType(Global.ElleFen.IconSet.SplitMenu(302644), DataGridViewTriState))
        ' Style three goes to the grid through MenuDictionaryConditionTable. Styles two and four
        ' each use a call of their own for this step.
        Global.ElleFen.MenuDictionaryConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), cellStyle3)
        Global.ElleFen.SymbolConverterConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302648) <> 0)
        ' New Point takes X first, then Y. Every Point in this method is built the same way from
        ' two IconSet values.
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(302652), Global.ElleFen.IconSet.SplitMenu(302656)))
        Global.ElleFen.AspectScopeConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302660) <> 0)
        ' Each control's BuilderSerializer call gets its own NodeService value, with a few
        ' exceptions. The ResourceSettings, StubDictionary and StreamLayout strips share one
        ' value. BuilderDictionary, ConnectionManager and DriveDictionary each reuse their value
        ' in their own ResourceStreamConditionTable call.
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(383954))
        Global.ElleFen.DomainSerializerConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302664) <> 0)
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle4, CType(Global.ElleFen.IconSet.SplitMenu(302668), DataGridViewContentAlignment))
        Global.ElleFen.ConfigLoaderConditionTable.SplitMenu(cellStyle4, Global.ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        Global.ElleFen.FunctionEventArgs.SplitMenu(cellStyle4, Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302672)))
        Global.ElleFen.StoreProviderConditionTable.SplitMenu(cellStyle4, Global.ElleFen.StubCollectionConditionTable.SplitMenu())
        Global.ElleFen.ConfigScopeConditionTable.SplitMenu(cellStyle4, Global.ElleFen.ActivityLoaderConditionTable.SplitMenu())
        Global.ElleFen.MenuConditionTable.SplitMenu(cellStyle4, Global.ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        Global.ElleFen.CommandOptionsConditionTable.SplitMenu(cellStyle4, CType(Global.ElleFen.IconSet.SplitMenu(302676), DataGridViewTriState))
        Global.ElleFen.ControlConverterConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), cellStyle4)
        Global.ElleFen.EmulatorTypeConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302680))
        ' The row header width mode is cast the same unchecked way.
        Global.ElleFen.QueueInvokerConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302684), DataGridViewRowHeadersWidthSizeMode))
        Global.ElleFen.ConfigLoaderConditionTable.SplitMenu(cellStyle5, Global.ElleFen.EditorTable.SplitMenu())
        Global.ElleFen.FunctionEventArgs.SplitMenu(cellStyle5, Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302688)))
        Global.ElleFen.ProcessHelperConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), cellStyle5)
        ' VectorSerializerConditionTable is called twice on the same grid object. Each result is
        ' passed on at once, and neither is kept in a variable.
        Global.ElleFen.ConditionSite.SplitMenu(Global.ElleFen.VectorSerializerConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconSet.SplitMenu(302692))
        Global.ElleFen.NetworkEventArgs.SplitMenu(Global.ElleFen.VectorSerializerConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me)), CType(Global.ElleFen.IconSet.SplitMenu(302696), DataGridViewTriState))
        ' DataGridViewSelectionMode is cast from an Integer, and values outside its members are
        ' not rejected here.
        Global.ElleFen.PackageServiceConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302700), DataGridViewSelectionMode))
        ' New Size takes width first, then height. Every Size in this method follows that order.
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(302704), Global.ElleFen.IconSet.SplitMenu(302708)))
        ' On almost every control below, a DeviceService value follows the FileConverter Size, so
        ' the two should be copied together when a control's setup is duplicated.
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302712))
        ' Per-column setup starts here. Style six gets only an alignment and goes to the FileSite
        ' column, the first slot in the column array.
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle6, CType(Global.ElleFen.IconSet.SplitMenu(302716), DataGridViewContentAlignment))
        Global.ElleFen.DomainTreeConditionTable.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), cellStyle6)
        ' Each column then takes a NodeService value, an IconSet value, another NodeService value
        ' and a Boolean, in that order. GroupFactory and FileContext get no style object of their
        ' own, and GroupFactory also has no ActivatorDesigner call.
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(46091))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302720))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(383975))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302724) <> 0)
        ' NodeFactory is called for the FileSite column only. No other column gets this setting.
        Global.ElleFen.NodeFactory.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302728) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.FileSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302732))
        ' Style seven gets two NodeService values and no alignment. Style eight repeats the pair
        ' with the same second value and adds an alignment.
        Global.ElleFen.RegistryEventArgsConditionTable.SplitMenu(cellStyle7, Global.ElleFen.NodeService.SplitMenu(145104))
        Global.ElleFen.DockingPaneLoaderConditionTable.SplitMenu(cellStyle7, Global.ElleFen.NodeService.SplitMenu(8740))
        ' Style seven goes to the ProjectService column before that column's own four settings.
        Global.ElleFen.DomainTreeConditionTable.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), cellStyle7)
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(68591))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302736))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318938))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302740) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.ProjectServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302744))
        ' The GroupFactory column gets four settings and no style.
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.GroupFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(79590))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.GroupFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302748))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.GroupFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(383998))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.GroupFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302752) <> 0)
        ' RegistryStack, and FileContext after it, take the same four calls plus
        ' ActivatorDesigner.
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(91045))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302756))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(343369))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302760) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.RegistryStackToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302764))
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(328651))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302768))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319029))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302772) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.FileContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302776))
        ' Style eight belongs to the PcitureToken column and style nine to the Toolbox column.
        ' Each is filled before its DomainTreeConditionTable call.
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle8, CType(Global.ElleFen.IconSet.SplitMenu(302780), DataGridViewContentAlignment))
        Global.ElleFen.RegistryEventArgsConditionTable.SplitMenu(cellStyle8, Global.ElleFen.NodeService.SplitMenu(333066))
        Global.ElleFen.DockingPaneLoaderConditionTable.SplitMenu(cellStyle8, Global.ElleFen.NodeService.SplitMenu(8740))
        Global.ElleFen.DomainTreeConditionTable.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), cellStyle8)
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(58409))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302784))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(384019))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302788) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.PcitureTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302792))
        Global.ElleFen.ControlInvoker.SplitMenu(cellStyle9, CType(Global.ElleFen.IconSet.SplitMenu(302796), DataGridViewContentAlignment))
        Global.ElleFen.DomainTreeConditionTable.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), cellStyle9)
        Global.ElleFen.DomainAttributeConditionTable.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(384183))
        Global.ElleFen.ProcessSettingsConditionTable.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302800))
        Global.ElleFen.XmlFileEventArgsConditionTable.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(384194))
        Global.ElleFen.AssemblyOptionsConditionTable.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302804) <> 0)
        Global.ElleFen.ActivatorDesigner.SplitMenu(Global.ElleFen.ToolboxToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302808))
        ' ActionSettings is the first of the five objects bracketed near the top. OptionsDesigner
        ' with three IconSet values recurs for many controls and toolstrip items below.
        Global.ElleFen.ClientSerializer.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302812), Global.ElleFen.IconSet.SplitMenu(302816), Global.ElleFen.IconSet.SplitMenu(302820)))
        Global.ElleFen.DirectoryTree.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302824), ImageLayout))
        ' Nine controls are passed into ActionSettings through the object ImageService returns for
        ' it. All nine are configured later in the method; only the handoff happens here.
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me)), Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me))
        ' The dock style of ActionSettings itself. DockStyle has None, Top, Bottom, Left, Right
        ' and Fill, and the cast does not check the Integer.
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302828), DockStyle))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(302832), Global.ElleFen.IconSet.SplitMenu(302836)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(314388))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(302840), Global.ElleFen.IconSet.SplitMenu(302844)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302848))
        ' ResourceDictionary, IconInvoker, DeviceSet and ConnectionAttribute go through the same
        ' fifteen calls in the same order. Keep them aligned when one of them changes.
        Global.ElleFen.DirectoryTree.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302852), ImageLayout))
        ' MemoryHelper.SplitMenu is called afresh for each control that takes it, here and in the
        ' groups below.
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302856), DockStyle))
        ' PaneOptions is called three times for this control, once per setting, and its result is
        ' never kept.
        Global.ElleFen.ConfigListConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconSet.SplitMenu(302860))
        Global.ElleFen.OutlineSerializerConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302864), Global.ElleFen.IconSet.SplitMenu(302868), Global.ElleFen.IconSet.SplitMenu(302872)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302876), Global.ElleFen.IconSet.SplitMenu(302880), Global.ElleFen.IconSet.SplitMenu(302884)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302888), FlatStyle))
        ' A lookup through the shared resources object, keyed by this control's own NodeService
        ' value. The other three controls in this group use different keys.
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(318195))))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(302892), Global.ElleFen.IconSet.SplitMenu(302896)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318230))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(302900), Global.ElleFen.IconSet.SplitMenu(302904)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302908))
        Global.ElleFen.LineInvokerConditionTable.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302912) <> 0)
        ' ConnectionQueue is the first argument of nine ControlScope calls, one per control.
        ' ConnectionQueue's own four settings come only after all the toolstrips.
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483050))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302916) <> 0)
        Global.ElleFen.DirectoryTree.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302920), ImageLayout))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302924), DockStyle))
        Global.ElleFen.ConfigListConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconSet.SplitMenu(302928))
        Global.ElleFen.OutlineSerializerConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302932), Global.ElleFen.IconSet.SplitMenu(302936), Global.ElleFen.IconSet.SplitMenu(302940)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(302944), Global.ElleFen.IconSet.SplitMenu(302948), Global.ElleFen.IconSet.SplitMenu(302952)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302956), FlatStyle))
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(318367))))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(302960), Global.ElleFen.IconSet.SplitMenu(302964)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318414))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(302968), Global.ElleFen.IconSet.SplitMenu(302972)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302976))
        Global.ElleFen.LineInvokerConditionTable.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302980) <> 0)
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483123))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.IconInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(302984) <> 0)
        ' TemplateResolver and, further down, ImageOptions share a ten-call shape. Here
        ' MethodHelper takes ActionManager with an extra FontStyle, and EditorConverter takes
        ' EditorTable. ImageOptions uses Deployment and three IconSet values for those two steps.
        Global.ElleFen.ClientSerializer.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.DatabaseQueue.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(302988), DockStyle))
        ' FontStyle is a flags enum, so combinations such as Bold Or Italic are valid Integers
        ' here.
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.ActionManager.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(302992), CType(Global.ElleFen.IconSet.SplitMenu(302996), FontStyle)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.EditorTable.SplitMenu())
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303000), Global.ElleFen.IconSet.SplitMenu(303004)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(313656))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303008), Global.ElleFen.IconSet.SplitMenu(303012)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303016))
        ' PartitionScope and ContextCollection are applied only to TemplateResolver and
        ' ImageOptions.
        Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483230))
        Global.ElleFen.ContextCollection.SplitMenu(Global.ElleFen.TemplateResolverToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303020), ContentAlignment))
        Global.ElleFen.DirectoryTree.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303024), ImageLayout))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303028), DockStyle))
        Global.ElleFen.ConfigListConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconSet.SplitMenu(303032))
        Global.ElleFen.OutlineSerializerConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303036), Global.ElleFen.IconSet.SplitMenu(303040), Global.ElleFen.IconSet.SplitMenu(303044)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303048), Global.ElleFen.IconSet.SplitMenu(303052), Global.ElleFen.IconSet.SplitMenu(303056)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303060), FlatStyle))
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(318597))))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303064), Global.ElleFen.IconSet.SplitMenu(303068)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318630))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303072), Global.ElleFen.IconSet.SplitMenu(303076)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303080))
        Global.ElleFen.LineInvokerConditionTable.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303084) <> 0)
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483265))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.DeviceSetToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303088) <> 0)
        Global.ElleFen.DirectoryTree.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303092), ImageLayout))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303096), DockStyle))
        Global.ElleFen.ConfigListConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me)), Global.ElleFen.IconSet.SplitMenu(303100))
        Global.ElleFen.OutlineSerializerConditionTable.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303104), Global.ElleFen.IconSet.SplitMenu(303108), Global.ElleFen.IconSet.SplitMenu(303112)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303116), Global.ElleFen.IconSet.SplitMenu(303120), Global.ElleFen.IconSet.SplitMenu(303124)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303128), FlatStyle))
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(318787))))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303132), Global.ElleFen.IconSet.SplitMenu(303136)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318816))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303140), Global.ElleFen.IconSet.SplitMenu(303144)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303148))
        Global.ElleFen.LineInvokerConditionTable.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303152) <> 0)
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318833))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.ConnectionAttributeToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303156) <> 0)
        ' CommandConverter, FormOptions, PageContext and DeploymentEventArgs share one long
        ' sequence. The last three add a Dialog Boolean after ImageQueue, which CommandConverter
        ' does not have.
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303160), AnchorStyles))
        Global.ElleFen.GroupStack.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303164), Global.ElleFen.IconSet.SplitMenu(303168), Global.ElleFen.IconSet.SplitMenu(303172)))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.ToolboxList.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303176), Global.ElleFen.IconSet.SplitMenu(303180), Global.ElleFen.IconSet.SplitMenu(303184)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303188), Global.ElleFen.IconSet.SplitMenu(303192), Global.ElleFen.IconSet.SplitMenu(303196)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303200), FlatStyle))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303204)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303208), Global.ElleFen.IconSet.SplitMenu(303212), Global.ElleFen.IconSet.SplitMenu(303216)))
        ' ComponentToken takes a resources lookup for three of the four controls in this group.
        ' PageContext takes MethodSiteConditionTable instead.
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(460470))))
        Global.ElleFen.FormList.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303220), ContentAlignment))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303224), Global.ElleFen.IconSet.SplitMenu(303228)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(460517))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303232), Global.ElleFen.IconSet.SplitMenu(303236)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303240))
        ' This StubTree value is also the one ServerManagerConditionTable receives for the
        ' ConnectionList item. Likewise, the StubTree value for PageContext matches the one for
        ' the MemoryType item.
        Global.ElleFen.StubTree.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483360))
        Global.ElleFen.DockingPaneConverter.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303244), ContentAlignment))
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483383))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303248) <> 0)
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303252), AnchorStyles))
        Global.ElleFen.GroupStack.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303256), Global.ElleFen.IconSet.SplitMenu(303260), Global.ElleFen.IconSet.SplitMenu(303264)))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.Dialog.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303268) <> 0)
        Global.ElleFen.ToolboxList.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303272), Global.ElleFen.IconSet.SplitMenu(303276), Global.ElleFen.IconSet.SplitMenu(303280)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303284), Global.ElleFen.IconSet.SplitMenu(303288), Global.ElleFen.IconSet.SplitMenu(303292)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303296), FlatStyle))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303300)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303304), Global.ElleFen.IconSet.SplitMenu(303308), Global.ElleFen.IconSet.SplitMenu(303312)))
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(460552))))
        Global.ElleFen.FormList.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303316), ContentAlignment))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303320), Global.ElleFen.IconSet.SplitMenu(303324)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(460605))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303328), Global.ElleFen.IconSet.SplitMenu(303332)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303336))
        Global.ElleFen.StubTree.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483462))
        Global.ElleFen.DockingPaneConverter.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303340), ContentAlignment))
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483495))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303344) <> 0)
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303348), AnchorStyles))
        Global.ElleFen.GroupStack.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303352), Global.ElleFen.IconSet.SplitMenu(303356), Global.ElleFen.IconSet.SplitMenu(303360)))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.Dialog.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303364) <> 0)
        Global.ElleFen.ToolboxList.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303368), Global.ElleFen.IconSet.SplitMenu(303372), Global.ElleFen.IconSet.SplitMenu(303376)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303380), Global.ElleFen.IconSet.SplitMenu(303384), Global.ElleFen.IconSet.SplitMenu(303388)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303392), FlatStyle))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303396)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303400), Global.ElleFen.IconSet.SplitMenu(303404), Global.ElleFen.IconSet.SplitMenu(303408)))
        ' The only control in its group that does not go through the resources lookup at this
        ' step.
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.MethodSiteConditionTable.SplitMenu())
        Global.ElleFen.FormList.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303412), ContentAlignment))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303416), Global.ElleFen.IconSet.SplitMenu(303420)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(460365))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303424), Global.ElleFen.IconSet.SplitMenu(303428)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303432))
        Global.ElleFen.StubTree.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319310))
        Global.ElleFen.DockingPaneConverter.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303436), ContentAlignment))
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483618))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303440) <> 0)
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303444), AnchorStyles))
        Global.ElleFen.GroupStack.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303448), Global.ElleFen.IconSet.SplitMenu(303452), Global.ElleFen.IconSet.SplitMenu(303456)))
        Global.ElleFen.ImageQueue.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.MemoryHelper.SplitMenu())
        Global.ElleFen.Dialog.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303460) <> 0)
        Global.ElleFen.ToolboxList.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303464), Global.ElleFen.IconSet.SplitMenu(303468), Global.ElleFen.IconSet.SplitMenu(303472)))
        Global.ElleFen.RegistryType.SplitMenu(Global.ElleFen.PaneOptions.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me)), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303476), Global.ElleFen.IconSet.SplitMenu(303480), Global.ElleFen.IconSet.SplitMenu(303484)))
        Global.ElleFen.ToolboxEventArgs.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303488), FlatStyle))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303492)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303496), Global.ElleFen.IconSet.SplitMenu(303500), Global.ElleFen.IconSet.SplitMenu(303504)))
        Global.ElleFen.ComponentToken.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(460392))))
        Global.ElleFen.FormList.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303508), ContentAlignment))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303512), Global.ElleFen.IconSet.SplitMenu(303516)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(460437))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303520), Global.ElleFen.IconSet.SplitMenu(303524)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303528))
        Global.ElleFen.StubTree.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(313004))
        Global.ElleFen.DockingPaneConverter.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303532), ContentAlignment))
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483689))
        Global.ElleFen.FunctionManager.SplitMenu(Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303536) <> 0)
        ' ImageOptions is set up here but is not passed to the form or to ActionSettings. It goes
        ' into SelectionInvoker near the end instead.
        Global.ElleFen.ClientSerializer.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.DatabaseQueue.SplitMenu())
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303540), DockStyle))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303544)))
        Global.ElleFen.EditorConverter.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303548), Global.ElleFen.IconSet.SplitMenu(303552), Global.ElleFen.IconSet.SplitMenu(303556)))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(303560), Global.ElleFen.IconSet.SplitMenu(303564)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(458277))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303568), Global.ElleFen.IconSet.SplitMenu(303572)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(303576))
        Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(458310))
        Global.ElleFen.ContextCollection.SplitMenu(Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303580), ContentAlignment))
        ' Top strip one, ResourceSettings. Its font-style setting comes first, then its seven
        ' items, then its own remaining settings.
        Global.ElleFen.FormSettingsConditionTable.SplitMenu(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303584)))
        ' ProjectContextConditionTable gives a strip's item collection. The nested lists further
        ' down use DirectoryTypeConditionTable on an item instead.
        Dim items1 As ToolStripItemCollection = Global.ElleFen.ProjectContextConditionTable.SplitMenu(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me))
        ' The same array rules apply as for the grid columns: every index must fit, an unassigned
        ' slot stays Nothing, and equal indices overwrite.
        Dim itemArray1 As ToolStripItem() = Global.ElleFen.SymbolContextPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303588))
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303592)) = Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303596)) = Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303600)) = Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303604)) = Global.ElleFen.QueueTypeToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303608)) = Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303612)) = Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me)
        itemArray1(Global.ElleFen.IconSet.SplitMenu(303616)) = Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me)
        ' Items are handed over together once all seven slots are filled. Per-item settings follow
        ' afterwards.
        Global.ElleFen.LineListConditionTable.SplitMenu(items1, itemArray1)
        ' This strip shares its NodeService value with the StubDictionary and StreamLayout strips.
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319549))
        ' ToolStripRenderMode has Custom, System, Professional and ManagerRenderMode. The Integer
        ' cast is not checked.
        Global.ElleFen.AssistantProviderConditionTable.SplitMenu(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303620), ToolStripRenderMode))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303624), Global.ElleFen.IconSet.SplitMenu(303628)))
        ' An item usually takes five calls in this order: StoreCollection, DriveStack,
        ' ReferenceInfo, FileList and ServerManager. Items that get only ReferenceInfo and
        ' FileList, such as QueueType here, skip the other three.
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303632), Global.ElleFen.IconSet.SplitMenu(303636), Global.ElleFen.IconSet.SplitMenu(303640)))
        ' DriveStack takes either a resources lookup or the shared PcitureSerializerConditionTable
        ' call. In this strip the first two items use lookups and the rest use the shared call.
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(483762))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483827))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303644), Global.ElleFen.IconSet.SplitMenu(303648)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.QueueSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(223885))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303652), Global.ElleFen.IconSet.SplitMenu(303656), Global.ElleFen.IconSet.SplitMenu(303660)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(483880))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483953))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303664), Global.ElleFen.IconSet.SplitMenu(303668)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.XmlFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(224321))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303672), Global.ElleFen.IconSet.SplitMenu(303676), Global.ElleFen.IconSet.SplitMenu(303680)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484014))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303684), Global.ElleFen.IconSet.SplitMenu(303688)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.MemorySettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(224062))
        ' QueueType gets only the two settings.
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.QueueTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(343667))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.QueueTypeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303692), Global.ElleFen.IconSet.SplitMenu(303696)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303700), Global.ElleFen.IconSet.SplitMenu(303704), Global.ElleFen.IconSet.SplitMenu(303708)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484081))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303712), Global.ElleFen.IconSet.SplitMenu(303716)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ActivityStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(224550))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303720), Global.ElleFen.IconSet.SplitMenu(303724), Global.ElleFen.IconSet.SplitMenu(303728)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484142))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303732), Global.ElleFen.IconSet.SplitMenu(303736)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.MemoryProviderToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(225086))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303740), Global.ElleFen.IconSet.SplitMenu(303744), Global.ElleFen.IconSet.SplitMenu(303748)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484211))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303752), Global.ElleFen.IconSet.SplitMenu(303756)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ProcessSetToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(224777))
        Global.ElleFen.FormSettingsConditionTable.SplitMenu(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(303760)))
        ' Strip two, StubDictionary, holds thirteen items. Two of them, TemplateSerializer and
        ' BuilderCollection, carry their own item lists further down.
        Dim items2 As ToolStripItemCollection = Global.ElleFen.ProjectContextConditionTable.SplitMenu(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me))
        Dim itemArray2 As ToolStripItem() = Global.ElleFen.SymbolContextPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303764))
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303768)) = Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303772)) = Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303776)) = Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303780)) = Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303784)) = Global.ElleFen.SymbolOptionsToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303788)) = Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303792)) = Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303796)) = Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303800)) = Global.ElleFen.ConfigDesignerToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303804)) = Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me)
        ' TemplateSerializer sits in this strip's list and also owns the twelve-item list built
        ' below. It must therefore exist before both of those uses.
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303808)) = Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me)
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303812)) = Global.ElleFen.IconTokenToolboxLayout.SplitMenu(Me)
        ' BuilderCollection likewise owns the sixteen-item list built later.
        itemArray2(Global.ElleFen.IconSet.SplitMenu(303816)) = Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me)
        Global.ElleFen.LineListConditionTable.SplitMenu(items2, itemArray2)
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319549))
        Global.ElleFen.AssistantProviderConditionTable.SplitMenu(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(303820), ToolStripRenderMode))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303824), Global.ElleFen.IconSet.SplitMenu(303828)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303832), Global.ElleFen.IconSet.SplitMenu(303836), Global.ElleFen.IconSet.SplitMenu(303840)))
        ' The first three items of this strip take resources lookups for DriveStack; the remaining
        ' ones that set it take the shared call.
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(319584))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319631))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303844), Global.ElleFen.IconSet.SplitMenu(303848)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.AssistantOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319666))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303852), Global.ElleFen.IconSet.SplitMenu(303856), Global.ElleFen.IconSet.SplitMenu(303860)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(319679))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319730))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303864), Global.ElleFen.IconSet.SplitMenu(303868)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.OptionsLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319769))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303872), Global.ElleFen.IconSet.SplitMenu(303876), Global.ElleFen.IconSet.SplitMenu(303880)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(319788))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319843))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303884), Global.ElleFen.IconSet.SplitMenu(303888)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.SymbolSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319886))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303892), Global.ElleFen.IconSet.SplitMenu(303896), Global.ElleFen.IconSet.SplitMenu(303900)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319909))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303904), Global.ElleFen.IconSet.SplitMenu(303908)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ReferenceTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319944))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.SymbolOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319957))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.SymbolOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303912), Global.ElleFen.IconSet.SplitMenu(303916)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303920), Global.ElleFen.IconSet.SplitMenu(303924), Global.ElleFen.IconSet.SplitMenu(303928)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319996))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303932), Global.ElleFen.IconSet.SplitMenu(303936)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ConnectionListToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(483360))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303940), Global.ElleFen.IconSet.SplitMenu(303944), Global.ElleFen.IconSet.SplitMenu(303948)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320039))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303952), Global.ElleFen.IconSet.SplitMenu(303956)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.MemoryTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319310))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303960), Global.ElleFen.IconSet.SplitMenu(303964), Global.ElleFen.IconSet.SplitMenu(303968)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320080))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303972), Global.ElleFen.IconSet.SplitMenu(303976)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ProjectSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(459156))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ConfigDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320119))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ConfigDesignerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(303980), Global.ElleFen.IconSet.SplitMenu(303984)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(303988), Global.ElleFen.IconSet.SplitMenu(303992), Global.ElleFen.IconSet.SplitMenu(303996)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320158))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304000), Global.ElleFen.IconSet.SplitMenu(304004)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.LineQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320215))
        ' Nested list. Its collection is taken from TemplateSerializer, an item of strip two,
        ' through DirectoryTypeConditionTable.
        Dim items3 As ToolStripItemCollection = Global.ElleFen.DirectoryTypeConditionTable.SplitMenu(Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me))
        Dim itemArray3 As ToolStripItem() = Global.ElleFen.SymbolContextPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304008))
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304012)) = Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304016)) = Global.ElleFen.NetworkScopeToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304020)) = Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304024)) = Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304028)) = Global.ElleFen.LineStackToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304032)) = Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304036)) = Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304040)) = Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304044)) = Global.ElleFen.TextFileOptionsToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304048)) = Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304052)) = Global.ElleFen.ViewFactoryToolboxLayout.SplitMenu(Me)
        itemArray3(Global.ElleFen.IconSet.SplitMenu(304056)) = Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me)
        ' The twelve nested items are handed over in one call, after all slots are filled.
        Global.ElleFen.LineListConditionTable.SplitMenu(items3, itemArray3)
        ' TemplateSerializer's own settings follow its nested list rather than preceding it.
        ' BuilderCollection follows the same order.
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304060), Global.ElleFen.IconSet.SplitMenu(304064), Global.ElleFen.IconSet.SplitMenu(304068)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320240))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304072), Global.ElleFen.IconSet.SplitMenu(304076)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.TemplateSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320289))
        ' FunctionStream is the only item with a CheckState. With the two Booleans before it, it
        ' is the only item that takes three extra calls ahead of StoreCollection.
        Global.ElleFen.MemoryCollectionConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304080) <> 0)
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304084) <> 0)
        ' CheckState has Unchecked, Checked and Indeterminate, and the Integer cast is not
        ' checked.
        Global.ElleFen.DirectoryScopeConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304088), CheckState))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304092), Global.ElleFen.IconSet.SplitMenu(304096), Global.ElleFen.IconSet.SplitMenu(304100)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457947))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304104), Global.ElleFen.IconSet.SplitMenu(304108)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.FunctionStreamToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484286))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.NetworkScopeToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304112), Global.ElleFen.IconSet.SplitMenu(304116), Global.ElleFen.IconSet.SplitMenu(304120)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.NetworkScopeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320410))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.NetworkScopeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304124), Global.ElleFen.IconSet.SplitMenu(304128)))
        ' The BookmarkHelper Boolean appears on several items of this nested list and on no other
        ' list. Each time it precedes StoreCollection.
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304132) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304136), Global.ElleFen.IconSet.SplitMenu(304140), Global.ElleFen.IconSet.SplitMenu(304144)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457805))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304148), Global.ElleFen.IconSet.SplitMenu(304152)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ConfigStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484321))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304156) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304160), Global.ElleFen.IconSet.SplitMenu(304164), Global.ElleFen.IconSet.SplitMenu(304168)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457663))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304172), Global.ElleFen.IconSet.SplitMenu(304176)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.StreamConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484376))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.LineStackToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304180), Global.ElleFen.IconSet.SplitMenu(304184), Global.ElleFen.IconSet.SplitMenu(304188)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.LineStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(320735))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.LineStackToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304192), Global.ElleFen.IconSet.SplitMenu(304196)))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304200) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304204), Global.ElleFen.IconSet.SplitMenu(304208), Global.ElleFen.IconSet.SplitMenu(304212)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457533))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304216), Global.ElleFen.IconSet.SplitMenu(304220)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.BookmarkQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484431))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304224) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304228), Global.ElleFen.IconSet.SplitMenu(304232), Global.ElleFen.IconSet.SplitMenu(304236)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457407))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304240), Global.ElleFen.IconSet.SplitMenu(304244)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.DeviceCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484480))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304248) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304252), Global.ElleFen.IconSet.SplitMenu(304256), Global.ElleFen.IconSet.SplitMenu(304260)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(457273))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304264), Global.ElleFen.IconSet.SplitMenu(304268)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ReferenceTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484527))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.TextFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304272), Global.ElleFen.IconSet.SplitMenu(304276), Global.ElleFen.IconSet.SplitMenu(304280)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.TextFileOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321166))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.TextFileOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304284), Global.ElleFen.IconSet.SplitMenu(304288)))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304292) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304296), Global.ElleFen.IconSet.SplitMenu(304300), Global.ElleFen.IconSet.SplitMenu(304304)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(458053))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304308), Global.ElleFen.IconSet.SplitMenu(304312)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.AddinOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484578))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ViewFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304316), Global.ElleFen.IconSet.SplitMenu(304320), Global.ElleFen.IconSet.SplitMenu(304324)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ViewFactoryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321341))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ViewFactoryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304328), Global.ElleFen.IconSet.SplitMenu(304332)))
        Global.ElleFen.BookmarkHelperConditionTable.SplitMenu(Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304336) <> 0)
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304340), Global.ElleFen.IconSet.SplitMenu(304344), Global.ElleFen.IconSet.SplitMenu(304348)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(458187))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304352), Global.ElleFen.IconSet.SplitMenu(304356)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.PartitionDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484629))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.IconTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321472))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.IconTokenToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304360), Global.ElleFen.IconSet.SplitMenu(304364)))
        ' The second nested list, sixteen items, hangs off BuilderCollection.
        Dim items4 As ToolStripItemCollection = Global.ElleFen.DirectoryTypeConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me))
        Dim itemArray4 As ToolStripItem() = Global.ElleFen.SymbolContextPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304368))
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304372)) = Global.ElleFen.BuilderServiceToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304376)) = Global.ElleFen.ToolbarTreeToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304380)) = Global.ElleFen.PluginListToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304384)) = Global.ElleFen.ActivityEventArgsToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304388)) = Global.ElleFen.DialogLayoutToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304392)) = Global.ElleFen.AssistantTokenToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304396)) = Global.ElleFen.ProcessManagerToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304400)) = Global.ElleFen.DeviceSiteToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304404)) = Global.ElleFen.AssemblyDesignerToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304408)) = Global.ElleFen.PaneToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304412)) = Global.ElleFen.ServerContextToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304416)) = Global.ElleFen.PageTypeToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304420)) = Global.ElleFen.PackageLoaderToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304424)) = Global.ElleFen.AssistantEventArgsToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304428)) = Global.ElleFen.FunctionDictionaryToolboxLayout.SplitMenu(Me)
        itemArray4(Global.ElleFen.IconSet.SplitMenu(304432)) = Global.ElleFen.XmlFileTableToolboxLayout.SplitMenu(Me)
        ' All sixteen slots must be filled before this handover.
        Global.ElleFen.LineListConditionTable.SplitMenu(items4, itemArray4)
        ' BuilderCollection, the item that owns this list, is configured after the list is filled,
        ' as TemplateSerializer was.
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304436), Global.ElleFen.IconSet.SplitMenu(304440), Global.ElleFen.IconSet.SplitMenu(304444)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321513))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304448), Global.ElleFen.IconSet.SplitMenu(304452)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.BuilderCollectionToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321548))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.BuilderServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304456), Global.ElleFen.IconSet.SplitMenu(304460), Global.ElleFen.IconSet.SplitMenu(304464)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.BuilderServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(344518))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.BuilderServiceToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304468), Global.ElleFen.IconSet.SplitMenu(304472)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.BuilderServiceToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(344595))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ToolbarTreeToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304476), Global.ElleFen.IconSet.SplitMenu(304480), Global.ElleFen.IconSet.SplitMenu(304484)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ToolbarTreeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(344642))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ToolbarTreeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304488), Global.ElleFen.IconSet.SplitMenu(304492)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ToolbarTreeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(344719))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.PluginListToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(321823))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.PluginListToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304496), Global.ElleFen.IconSet.SplitMenu(304500)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ActivityEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304504), Global.ElleFen.IconSet.SplitMenu(304508), Global.ElleFen.IconSet.SplitMenu(304512)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ActivityEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484656))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ActivityEventArgsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304516), Global.ElleFen.IconSet.SplitMenu(304520)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ActivityEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484733))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.DialogLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304524), Global.ElleFen.IconSet.SplitMenu(304528), Global.ElleFen.IconSet.SplitMenu(304532)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.DialogLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484788))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.DialogLayoutToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304536), Global.ElleFen.IconSet.SplitMenu(304540)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.DialogLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484865))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.AssistantTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323412))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.AssistantTokenToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304544), Global.ElleFen.IconSet.SplitMenu(304548)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ProcessManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304552), Global.ElleFen.IconSet.SplitMenu(304556), Global.ElleFen.IconSet.SplitMenu(304560)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ProcessManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484920))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ProcessManagerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304564), Global.ElleFen.IconSet.SplitMenu(304568)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ProcessManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(402413))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.DeviceSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304572), Global.ElleFen.IconSet.SplitMenu(304576), Global.ElleFen.IconSet.SplitMenu(304580)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.DeviceSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(402454))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.DeviceSiteToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304584), Global.ElleFen.IconSet.SplitMenu(304588)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.DeviceSiteToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(402519))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.AssemblyDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(322118))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.AssemblyDesignerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304592), Global.ElleFen.IconSet.SplitMenu(304596)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.PaneToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304600), Global.ElleFen.IconSet.SplitMenu(304604), Global.ElleFen.IconSet.SplitMenu(304608)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.PaneToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(484985))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.PaneToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304612), Global.ElleFen.IconSet.SplitMenu(304616)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.PaneToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485066))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.ServerContextToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304620), Global.ElleFen.IconSet.SplitMenu(304624), Global.ElleFen.IconSet.SplitMenu(304628)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.ServerContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485125))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.ServerContextToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304632), Global.ElleFen.IconSet.SplitMenu(304636)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.ServerContextToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485206))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.PageTypeToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(322401))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.PageTypeToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304640), Global.ElleFen.IconSet.SplitMenu(304644)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.PackageLoaderToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304648), Global.ElleFen.IconSet.SplitMenu(304652), Global.ElleFen.IconSet.SplitMenu(304656)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.PackageLoaderToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485265))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.PackageLoaderToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304660), Global.ElleFen.IconSet.SplitMenu(304664)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.PackageLoaderToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485348))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.AssistantEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304668), Global.ElleFen.IconSet.SplitMenu(304672), Global.ElleFen.IconSet.SplitMenu(304676)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.AssistantEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485405))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.AssistantEventArgsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304680), Global.ElleFen.IconSet.SplitMenu(304684)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.AssistantEventArgsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485486))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.FunctionDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485541))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.FunctionDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304688), Global.ElleFen.IconSet.SplitMenu(304692)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.XmlFileTableToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304696), Global.ElleFen.IconSet.SplitMenu(304700), Global.ElleFen.IconSet.SplitMenu(304704)))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.XmlFileTableToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323042))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.XmlFileTableToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304708), Global.ElleFen.IconSet.SplitMenu(304712)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.XmlFileTableToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323091))
        ' Strip three, StreamLayout. Its FormSettingsConditionTable call takes five arguments,
        ' where the other strips pass a two-part Deployment result. CByte throws OverflowException
        ' when the IconSet value falls outside 0 to 255.
        Global.ElleFen.FormSettingsConditionTable.SplitMenu(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeScopeConditionTable.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(304716), CType(Global.ElleFen.IconSet.SplitMenu(304720), FontStyle), CType(Global.ElleFen.IconSet.SplitMenu(304724), GraphicsUnit), CByte(Global.ElleFen.IconSet.SplitMenu(304728))))
        ' Six items.
        Dim items5 As ToolStripItemCollection = Global.ElleFen.ProjectContextConditionTable.SplitMenu(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me))
        Dim itemArray5 As ToolStripItem() = Global.ElleFen.SymbolContextPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304732))
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304736)) = Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me)
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304740)) = Global.ElleFen.BuilderSerializerToolboxLayout.SplitMenu(Me)
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304744)) = Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me)
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304748)) = Global.ElleFen.DatabaseQueueToolboxLayout.SplitMenu(Me)
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304752)) = Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me)
        itemArray5(Global.ElleFen.IconSet.SplitMenu(304756)) = Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me)
        Global.ElleFen.LineListConditionTable.SplitMenu(items5, itemArray5)
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(319549))
        Global.ElleFen.AssistantProviderConditionTable.SplitMenu(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304760), ToolStripRenderMode))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304764), Global.ElleFen.IconSet.SplitMenu(304768)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304772), Global.ElleFen.IconSet.SplitMenu(304776), Global.ElleFen.IconSet.SplitMenu(304780)))
        ' DiskOptions and EditorConverter take resources lookups for DriveStack. GroupStack and
        ' FormToken take the shared call.
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(344942))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(345015))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304784), Global.ElleFen.IconSet.SplitMenu(304788)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.DiskOptionsToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485582))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.BuilderSerializerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323703))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.BuilderSerializerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304792), Global.ElleFen.IconSet.SplitMenu(304796)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304800), Global.ElleFen.IconSet.SplitMenu(304804), Global.ElleFen.IconSet.SplitMenu(304808)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.ReferenceAttributePartitionSettings.SplitMenu(Global.ElleFen.PathCollection.SplitMenu(resources, Global.ElleFen.NodeService.SplitMenu(345111))))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(345186))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304812), Global.ElleFen.IconSet.SplitMenu(304816)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.EditorConverterToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485625))
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.DatabaseQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323980))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.DatabaseQueueToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304820), Global.ElleFen.IconSet.SplitMenu(304824)))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304828), Global.ElleFen.IconSet.SplitMenu(304832), Global.ElleFen.IconSet.SplitMenu(304836)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485670))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304840), Global.ElleFen.IconSet.SplitMenu(304844)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.GroupStackToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485729))
        Global.ElleFen.StoreCollectionConditionTable.SplitMenu(Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304848), Global.ElleFen.IconSet.SplitMenu(304852), Global.ElleFen.IconSet.SplitMenu(304856)))
        Global.ElleFen.DriveStackConditionTable.SplitMenu(Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.PcitureSerializerConditionTable.SplitMenu())
        Global.ElleFen.ReferenceInfoConditionTable.SplitMenu(Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485770))
        Global.ElleFen.FileListConditionTable.SplitMenu(Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304860), Global.ElleFen.IconSet.SplitMenu(304864)))
        Global.ElleFen.ServerManagerConditionTable.SplitMenu(Global.ElleFen.FormTokenToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485833))
        ' ConnectionQueue gets its own four settings here, after every ControlScope pairing that
        ' named it above.
        Global.ElleFen.XmlFileStream.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304868))
        Global.ElleFen.FileStack.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304872))
        Global.ElleFen.AssistantSet.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304876) <> 0)
        Global.ElleFen.FunctionSite.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304880))
        ' SelectionInvoker is the fifth bracketed object. It receives ImageOptions.
        Global.ElleFen.ContextProviderConditionTable.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304884), BorderStyle))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me)), Global.ElleFen.ImageOptionsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304888), DockStyle))
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(304892), Global.ElleFen.IconSet.SplitMenu(304896)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(317592))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304900), Global.ElleFen.IconSet.SplitMenu(304904)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304908))
        ' BuilderDictionary, ConnectionManager and DriveDictionary follow the same fifteen-call
        ' sequence and should be changed together.
        Global.ElleFen.TreeNodeSettingsConditionTable.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.DatabaseQueue.SplitMenu())
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).Colors = Global.ElleFen.ViewProviderPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304912))
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).Caption = ""
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304916), DockStyle))
        Global.ElleFen.AssemblyQueueConditionTable.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(317637), Global.ElleFen.IconSet.ebf(304920)))
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).Image = Global.ElleFen.DiskInvokerPartitionSettings.nextVersion
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(304924), Global.ElleFen.IconSet.SplitMenu(304928)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318574))
        ' This CType throws InvalidCastException if the object is not an AspectConverter. The same
        ' cast appears for the other two objects in this group.
        CType(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.AspectConverter).AddPage = Global.ElleFen.IconSet.SplitMenu(304932) <> 0
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).AddPage = CType(Global.ElleFen.IconSet.SplitMenu(304936), Orientation)
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).LineColor = Global.ElleFen.EditorTable.SplitMenu()
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304940), Global.ElleFen.IconSet.SplitMenu(304944)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304948))
        ' Uses the same NodeService value as this object's BuilderSerializer call a few lines
        ' above.
        Global.ElleFen.ResourceStreamConditionTable.SplitMenu(Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318574))
        ' A Boolean from the usual nonzero test.
        Global.ElleFen.BuilderDictionaryToolboxLayout.SplitMenu(Me).ResolveMenu = Global.ElleFen.IconSet.SplitMenu(304952) <> 0
        Global.ElleFen.TreeNodeSettingsConditionTable.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.DatabaseQueue.SplitMenu())
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).Colors = Global.ElleFen.ViewProviderPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(304956))
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).Caption = ""
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(304960), DockStyle))
        Global.ElleFen.AssemblyQueueConditionTable.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(317637), Global.ElleFen.IconSet.ebf(304964)))
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).Image = Global.ElleFen.DiskInvokerPartitionSettings.nextVersion
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(304968), Global.ElleFen.IconSet.SplitMenu(304972)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318344))
        CType(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.AspectConverter).AddPage = Global.ElleFen.IconSet.SplitMenu(304976) <> 0
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).AddPage = CType(Global.ElleFen.IconSet.SplitMenu(304980), Orientation)
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).LineColor = Global.ElleFen.EditorTable.SplitMenu()
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(304984), Global.ElleFen.IconSet.SplitMenu(304988)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(304992))
        Global.ElleFen.ResourceStreamConditionTable.SplitMenu(Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318344))
        Global.ElleFen.ConnectionManagerToolboxLayout.SplitMenu(Me).ResolveMenu = Global.ElleFen.IconSet.SplitMenu(304996) <> 0
        Global.ElleFen.TreeNodeSettingsConditionTable.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.DatabaseQueue.SplitMenu())
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).Colors = Global.ElleFen.ViewProviderPartitionSettings.SplitMenu(Global.ElleFen.IconSet.SplitMenu(305000))
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).Caption = ""
        Global.ElleFen.ConnectionToken.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(305004), DockStyle))
        Global.ElleFen.AssemblyQueueConditionTable.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(317637), Global.ElleFen.IconSet.ebf(305008)))
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).Image = Global.ElleFen.DiskInvokerPartitionSettings.nextVersion
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(305012), Global.ElleFen.IconSet.SplitMenu(305016)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318764))
        CType(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.AspectConverter).AddPage = Global.ElleFen.IconSet.SplitMenu(305020) <> 0
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).AddPage = CType(Global.ElleFen.IconSet.SplitMenu(305024), Orientation)
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).LineColor = Global.ElleFen.EditorTable.SplitMenu()
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(305028), Global.ElleFen.IconSet.SplitMenu(305032)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305036))
        Global.ElleFen.ResourceStreamConditionTable.SplitMenu(Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318764))
        Global.ElleFen.DriveDictionaryToolboxLayout.SplitMenu(Me).ResolveMenu = Global.ElleFen.IconSet.SplitMenu(305040) <> 0
        ' SolutionDesigner is the last of the nine controls passed into ActionSettings.
        Global.ElleFen.ProjectSettingsConditionTable.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), CType(Global.ElleFen.IconSet.SplitMenu(305044), AnchorStyles))
        Global.ElleFen.VectorContext.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(305048), Global.ElleFen.IconSet.SplitMenu(305052), Global.ElleFen.IconSet.SplitMenu(305056)))
        Global.ElleFen.MethodHelper.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.Deployment.SplitMenu(Global.ElleFen.NodeService.SplitMenu(74561), Global.ElleFen.IconSet.ebf(305060)))
        Global.ElleFen.DriveDictionary.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(305064), Global.ElleFen.IconSet.SplitMenu(305068), Global.ElleFen.IconSet.SplitMenu(305072)))
        ' ConnectionManager.ClearContext is a call on that class with this control and a Boolean.
        ' It does not touch the ConnectionManagerToolboxLayout object configured above.
        Global.ElleFen.ConnectionManager.ClearContext(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305076) <> 0)
        Global.ElleFen.MenuItemCollection.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), New Point(Global.ElleFen.IconSet.SplitMenu(305080), Global.ElleFen.IconSet.SplitMenu(305084)))
        Global.ElleFen.BuilderSerializer.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(318034))
        Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), New Size(Global.ElleFen.IconSet.SplitMenu(305088), Global.ElleFen.IconSet.SplitMenu(305092)))
        Global.ElleFen.DeviceService.SplitMenu(Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305096))
        ' The ninth and last ControlScope pairing with ConnectionQueue.
        Global.ElleFen.ControlScope.SplitMenu(Global.ElleFen.ConnectionQueueToolboxLayout.SplitMenu(Me), Global.ElleFen.SolutionDesignerToolboxLayout.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(485878))
        ' A form-level call naming ResourceDictionary, which is fully configured by this point.
        Global.ElleFen.ActivitySet.ClearContext(Me, Global.ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(Me))
        ' Scale dimensions built from two ebf results, width first. Keep this just ahead of the
        ' AutoScaleMode cast that follows.
        Global.ElleFen.Pciture.SplitMenu(Me, New SizeF(Global.ElleFen.IconSet.ebf(305100), Global.ElleFen.IconSet.ebf(305104)))
        ' AutoScaleMode has None, Font, Dpi and Inherit, and the cast does not check the Integer.
        Global.ElleFen.PluginContext.SplitMenu(Me, CType(Global.ElleFen.IconSet.SplitMenu(305108), AutoScaleMode))
        Global.ElleFen.ServerAttribute.SplitMenu(Me, Global.ElleFen.OptionsDesigner.SplitMenu(Global.ElleFen.IconSet.SplitMenu(305112), Global.ElleFen.IconSet.SplitMenu(305116), Global.ElleFen.IconSet.SplitMenu(305120)))
        ' The form's Size. A second Size goes to the form through StreamListConditionTable a few
        ' lines down.
        Global.ElleFen.EditorSet.SplitMenu(Me, New Size(Global.ElleFen.IconSet.SplitMenu(305124), Global.ElleFen.IconSet.SplitMenu(305128)))
        ' Seven top-level parts go onto the form: SelectionInvoker, FormOptions, PageContext,
        ' DeploymentEventArgs, CommandConverter, ActionSettings and the grid object. The nine
        ' controls passed into ActionSettings are not in this list.
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.FormOptionsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.PageContextToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.DeploymentEventArgsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.CommandConverterToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.FileInvoker.SplitMenu(Global.ElleFen.ImageService.ClearContext(Me), Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me))
        ' Form-level Booleans, each following the usual nonzero rule.
        Global.ElleFen.PathLayout.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305132) <> 0)
        Global.ElleFen.ConfigSerializer.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305136) <> 0)
        Global.ElleFen.FunctionCollection.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305140) <> 0)
        Global.ElleFen.StreamListConditionTable.SplitMenu(Me, New Size(Global.ElleFen.IconSet.SplitMenu(305144), Global.ElleFen.IconSet.SplitMenu(305148)))
        ' BuilderSerializer.ClearContext acts on the form itself. It is distinct from the
        ' per-control BuilderSerializer.SplitMenu calls.
        Global.ElleFen.BuilderSerializer.ClearContext(Me, Global.ElleFen.NodeService.SplitMenu(485995))
        Global.ElleFen.GroupService.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305152) <> 0)
        Global.ElleFen.OptionsSerializer.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305156) <> 0)
        ' FormStartPosition has Manual, CenterScreen, WindowsDefaultLocation, WindowsDefaultBounds
        ' and CenterParent. The cast does not check the Integer.
        Global.ElleFen.MethodStack.ClearContext(Me, CType(Global.ElleFen.IconSet.SplitMenu(305160), FormStartPosition))
        Global.ElleFen.NodeResolver.SplitMenu(Me, Global.ElleFen.NodeService.SplitMenu(59291))
        ' Closes the grid bracket opened right after the creation block. Grid settings added after
        ' this line fall outside it.
        Global.ElleFen.FileTableConditionTable.SplitMenu(Global.ElleFen.ToolbarInfoToolboxLayout.SplitMenu(Me))
        ' The closing counterpart of the five calls near the top, in the same order.
        ' OutlineSettings.ClearContext on ActionSettings is the one extra call among them.
        Global.ElleFen.DatabaseScope.ClearContext(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305164) <> 0)
        Global.ElleFen.OutlineSettings.ClearContext(Global.ElleFen.ActionSettingsToolboxLayout.SplitMenu(Me))
        Global.ElleFen.DatabaseScope.ClearContext(Global.ElleFen.ResourceSettingsToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305168) <> 0)
        Global.ElleFen.DatabaseScope.ClearContext(Global.ElleFen.StubDictionaryToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305172) <> 0)
        Global.ElleFen.DatabaseScope.ClearContext(Global.ElleFen.StreamLayoutToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305176) <> 0)
        Global.ElleFen.DatabaseScope.ClearContext(Global.ElleFen.SelectionInvokerToolboxLayout.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(305180) <> 0)
        ' The last step, matching the form-level call made before the grid was styled. Any setting
        ' added after it falls outside that pair.
        Global.ElleFen.DatabaseScope.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(305184) <> 0)
    End Sub
End Class
End Namespace
