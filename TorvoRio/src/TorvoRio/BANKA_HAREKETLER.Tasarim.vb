' Builds one Windows Forms window: a partial class derived from Form whose single setup method
' stores components on the form, configures them, and nests them into a tree of containers. Almost
' nothing is written as a literal. Numbers come from IconSet lookups keyed by integers, other
' settings come from NodeService lookups and further ElleFen calls, and a few come from the form's
' nextVersion field and from a ComponentResourceManager created at the start. Components are not
' kept in local variables, except inside the column and menu-item arrays. Each step reaches its
' component through an ElleFen accessor that takes Me, so a component's store must run before any
' step that reads it.
Namespace TorvoRio
Partial Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SplitMenu builds the whole window in one pass and takes no arguments, so all of its work
    ''' goes through the form (Me) and ElleFen members. It runs in this order: it obtains the
    ''' components, opens the paired calls, configures each component block by block, hands the
    ''' children to their containers, configures the form itself, and last runs the matching end
    ''' calls. The DebuggerStepThrough attribute makes the debugger step over this method instead of
    ''' into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub SplitMenu()
        ' nextVersion is a member of the form, not a local. It is filled first because three later
        ' creation calls take it as their argument: two ImageFactoryConditionTable.SplitMenu calls
        ' and one BookmarkLoader.SplitMenu call. If this line moved below them, they would receive
        ' whatever the field held before. It is separate from the nextVersion members read later
        ' from DiskInvokerPartitionSettings and FormCollectionPartitionSettings, which belong to
        ' those ElleFen types and are not touched here.
        nextVersion = ElleFen.ControlSet.SplitMenu()

        ' The resource manager comes from three nested calls, evaluated innermost first.
        ' WindowProviderPartitionSettings.SplitMenu() produces a value, StoreInfo.SplitMenu
        ' transforms it, and TextFileCollection.SplitMenu returns the ComponentResourceManager. It
        ' is read only by the PathCollection.SplitMenu(resources, key) calls further down. Their
        ' results are wrapped by ReferenceAttributePartitionSettings.SplitMenu before reaching
        ' ComponentToken or DriveStackConditionTable, so this local must exist before the first of
        ' those blocks runs.
        Dim resources As System.ComponentModel.ComponentResourceManager = ElleFen.TextFileCollection.SplitMenu(
                ElleFen.StoreInfo.SplitMenu(ElleFen.WindowProviderPartitionSettings.SplitMenu()))
        ' Eight cell styles are declared here, each from its own
        ' AddinConverterConditionTable.SplitMenu() call. Each is filled in later and then passed
        ' along with the grid or a column. Styles 1 to 5 go with the grid to CommandFactory,
        ' ActivatorSet, MenuDictionary, ControlConverter and ProcessHelper, in that order. Styles
        ' 6, 7 and 8 go to DomainTreeConditionTable with three different columns. A style is never
        ' shared between two of those hand-over calls.
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()

        ' Component storing starts here. Each call passes Me and an object returned by a factory
        ' call, and every later setting reaches that object through a matching accessor that takes
        ' Me. All stores are grouped ahead of the first accessor read, so a component exists
        ' before anything configures it. Which factory supplies a slot (Queue, ProjectStack,
        ' TextFileFactory and so on) decides the kind of object that all of that slot's later
        ' settings act on.
        ElleFen.SolutionFactoryConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.BuilderStackConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.ViewSettingsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.DialogTreeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ConditionConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ResourceDesignerConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.DirectoryProviderConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.BitmapEventArgsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ContextQueueConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ' This run alternates Queue.SplitMenu() and ProjectStack.SplitMenu() as factories. Each
        ' store makes its own factory call, so two neighbouring slots receive separate return
        ' values even when they share a factory.
        ElleFen.OutlineInvokerConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.DriveContextConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.FormScopeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ConditionLayoutConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.AddinInfoConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.OutlineProviderConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.MemorySiteConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.StubEventArgsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.AspectStreamConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ElleFen.NodeSiteConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.PluginSettingsConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ActivatorTreeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.EditorListConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())

        ' BookmarkAttribute.SplitMenu() supplies only this one slot among all the stores. Its
        ' component is therefore of a different kind from the Queue and ProjectStack slots around
        ' it, and settings copied from a neighbour's block may not apply to it.
        ElleFen.XmlFileSiteConditionTable.SplitMenu(Me, ElleFen.BookmarkAttribute.SplitMenu())

        ElleFen.TemplateManagerConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ' Three slots in this stretch are filled with New ElleFen.ContextManager written directly,
        ' rather than through a factory call. Each New expression builds a separate instance at
        ' this point, so RegistryContext, ActionScope and SolutionContext never share one
        ' ContextManager.
        ElleFen.RegistryContextConditionTable.SplitMenu(Me, New ElleFen.ContextManager)

        ElleFen.AssemblyAttributeConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ElleFen.ActionScopeConditionTable.SplitMenu(Me, New ElleFen.ContextManager)

        ElleFen.LineEditorConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ActivityEditorConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ElleFen.SolutionContextConditionTable.SplitMenu(Me, New ElleFen.ContextManager)

        ElleFen.FileAttributeConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ' FileDictionary.SplitMenu() is used as a factory only for this slot. The TextFileFactory
        ' and ContextManager slots before it and the ReferenceLayout run after it each come from
        ' different sources.
        ElleFen.NodeSerializerConditionTable.SplitMenu(Me, ElleFen.FileDictionary.SplitMenu())

        ' Eleven consecutive stores take their object from
        ' ReferenceLayoutConditionTable.SplitMenu(). Each makes its own factory call, so no two of
        ' these slots receive the same return value unless the factory itself hands out a shared
        ' one.
        ElleFen.NetworkContextConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.PartitionSetConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.QueueAttributeConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.PartitionEventArgsConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.MethodTableConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.DatabaseHelperConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.StreamStreamConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.AspectDesignerConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.AssistantAttributeConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.SelectionCollectionConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ElleFen.LineOptionsConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())

        ' These four stores fall back to ProjectStack and TextFileFactory between the
        ' ReferenceLayout run and the long AssemblyResolver run that follows.
        ElleFen.MemoryAttributeConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())

        ElleFen.ServerListConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ElleFen.DatabaseEventArgsConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ElleFen.PathQueueConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ' This is the first of the three creation calls that read the form's nextVersion field,
        ' which the first statement of the method has already set. ToolboxStack is built later by
        ' the same ImageFactoryConditionTable call with the same field, so both slots receive
        ' objects made from identical input.
        ElleFen.ControlTableConditionTable.SplitMenu(Me, ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))

        ' From here to the last store, most slots come from
        ' AssemblyResolverConditionTable.SplitMenu(), with DialogStackConditionTable.SplitMenu()
        ' placed every few entries. Switching a slot between these two factories changes the kind
        ' of component that every later setting for it operates on.
        ElleFen.VectorTokenConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.ToolbarAttributeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DeploymentContextConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.MemoryListConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.WindowLayoutConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.PageScopeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.BuilderListConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.ComponentResolverConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DockingPaneSerializerConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.ViewSetConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.FileTokenConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.LineCollectionConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.AssemblyManagerConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.AspectInvokerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.AddinEventArgsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.StubStreamConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.SelectionHelperConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.PathTreeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.EmulatorStackConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.TemplateFactoryConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.StreamScopeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.TreeNodeEditorConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.DeploymentSetConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.CommandProviderConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.MenuItemStackConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.VectorHelperConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DriveConverterConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.CommandTableConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.DockingPaneDesignerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DriveLayoutConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.ConditionContextConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.VectorDictionaryConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.XmlFileManagerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.FunctionLoaderConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.FormServiceConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DatabaseConverterConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.EmulatorHelperConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.DriveConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DiskSerializerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.PluginTreeConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.PartitionAttributeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ' This is the second ImageFactoryConditionTable.SplitMenu(nextVersion) call, matching the
        ' one for ControlTable. It relies on nextVersion already having been assigned at the top
        ' of the method.
        ElleFen.ToolboxStackConditionTable.SplitMenu(Me, ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))

        ElleFen.DeviceListConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.ToolbarListConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.ActionStackConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.FunctionConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.SymbolDictionaryConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DiskSetConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.SelectionOptionsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.FormConverterConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DomainCollectionConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.GroupOptionsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.DatabaseSettingsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ' This is the last creation call. BookmarkLoader.SplitMenu also reads nextVersion, so all
        ' three readers of that field sit after its assignment and before any configuration
        ' begins.
        ElleFen.DomainFactoryConditionTable.SplitMenu(Me, ElleFen.BookmarkLoader.SplitMenu(nextVersion))

        ' These are the opening calls. StreamStack.ClearContext is applied to each top-level and
        ' second-level container before any of them is configured or given children:
        ' ActionOptions, the five middle containers, ConditionSerializer, ClientSet and
        ' DeviceInfo. The closing calls near the end apply DatabaseScope.ClearContext to the same
        ' containers in the same order. A container added to or removed from one list needs the
        ' matching change in the other.
        ElleFen.StreamStack.ClearContext(ElleFen.ActionOptionsConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.MethodInvokerConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.SymbolProviderConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.MethodSettingsConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.AddinSerializerConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me))

        ' PartitionQueue does not get StreamStack.ClearContext like its neighbours. Its opening
        ' step is FunctionLayoutConditionTable.SplitMenu on the accessor's value. Its matching
        ' closing step is FileTableConditionTable.SplitMenu, placed among the DatabaseScope
        ' closing calls in the position that fits this spot in the list.
        ElleFen.FunctionLayoutConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.ClientSetConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.DeviceInfoConditionTable.SplitMenu(Me))

        ' After the per-container opening calls, StreamStack.SplitMenu is applied to the form
        ' itself. Its counterpart is DatabaseScope.SplitMenu(Me, ...), the method's very last
        ' statement, so the form's opening and closing calls bracket all component work.
        ElleFen.StreamStack.SplitMenu(Me)

        ' ActionOptions is configured first. It opens with ProjectSettingsConditionTable and a
        ' single number. ProjectSettings is also used for CommandDesigner, ConditionHelper, Group,
        ' ActivatorAttribute, PartitionQueue and OutlineQueue, each with its own key. Every key is
        ' fixed at its call site, so changing a setting means changing the key or what IconSet
        ' returns for it.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105484))

        ' Five components are placed under ActionOptions through FileInvoker.SplitMenu. The first
        ' argument is derived from the container by ImageService.SplitMenu, and the second is the
        ' child: MethodInvoker, DockingPaneStream, SymbolProvider, MethodSettings and
        ' AddinSerializer, in that order. Each of these five receives three children of its own
        ' further down, so ActionOptions heads a three-level tree.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me)),
        ElleFen.MethodInvokerConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me)),
        ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me)),
        ElleFen.SymbolProviderConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me)),
        ElleFen.MethodSettingsConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me)),
        ElleFen.AddinSerializerConditionTable.SplitMenu(Me))

        ' These four calls form the common tail given to almost every component.
        ' MenuItemCollection gets a Point built from two lookups, X then Y, and FileConverter gets
        ' a Size, width then height. BuilderSerializer gets a NodeService value and DeviceService
        ' gets one number. Swapping the two keys inside a Point or Size swaps the axes. For
        ' example, if the first key returns 12 and the second 40, the Point is (12, 40).
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105488), ElleFen.IconSet.SplitMenu(105492)))

        ' Unlike the numeric settings, the BuilderSerializer argument is a NodeService lookup.
        ' Every component receives one, and the form receives its own through
        ' BuilderSerializer.ClearContext near the end.
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317592))

        ElleFen.FileConverter.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105496), ElleFen.IconSet.SplitMenu(105500)))

        ' DeviceService takes a single IconSet number per component. It is the last call of the
        ' common tail in the middle-container and leaf blocks.
        ElleFen.DeviceService.SplitMenu(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105504))

        ' MethodInvoker is the first of five middle containers. Each begins with
        ' ContextProviderConditionTable and a number, then adopts three leaves through the same
        ' FileInvoker and ImageService pairing used for ActionOptions. Here the leaves are
        ' FunctionToken, EmulatorInfo and TreeNodeStack.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105508))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me)),
        ElleFen.FunctionTokenConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me)),
        ElleFen.EmulatorInfoConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me)),
        ElleFen.TreeNodeStackConditionTable.SplitMenu(Me))

        ' Middle containers get ConnectionToken and the common tail. They get no ClientSerializer,
        ' MethodHelper, EditorConverter, PartitionScope or ContextCollection call. Those five
        ' belong only to the leaf blocks that follow.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105512))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105516), ElleFen.IconSet.SplitMenu(105520)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317605))

        ElleFen.FileConverter.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105524), ElleFen.IconSet.SplitMenu(105528)))

        ElleFen.DeviceService.SplitMenu(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105532))

        ' This is the leaf block for FunctionToken. ClientSerializer receives the result of a
        ' separate DatabaseQueue.SplitMenu() call for each leaf rather than one stored value, so
        ' each leaf is given whatever that call returns at that moment.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105536))

        ' MethodHelper gets a value that Deployment.SplitMenu builds from a NodeService lookup and
        ' an IconSet.ebf lookup. ebf is a different IconSet member from SplitMenu and is also the
        ' one that feeds SizeF at form level, so an ebf key should not be moved into a SplitMenu
        ' call or the reverse.
        ElleFen.MethodHelper.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105540)))

        ' EditorConverter receives an OptionsDesigner.SplitMenu value built from three IconSet
        ' lookups, passed in the order written. The same three-key OptionsDesigner construction
        ' appears for many components, each with its own keys, so reordering the keys changes the
        ' value built.
        ElleFen.EditorConverter.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105544), ElleFen.IconSet.SplitMenu(105548), ElleFen.IconSet.SplitMenu(105552)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105556), ElleFen.IconSet.SplitMenu(105560)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317618))

        ElleFen.FileConverter.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105564), ElleFen.IconSet.SplitMenu(105568)))

        ElleFen.DeviceService.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105572))

        ' PartitionScope and ContextCollection close every leaf block. FunctionToken's
        ' PartitionScope uses NodeService key 8740, which is the same key given to the
        ' IconEventArgs leaf, so both receive one identical lookup result.
        ElleFen.PartitionScope.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8740))

        ElleFen.ContextCollection.SplitMenu(ElleFen.FunctionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105576))

        ' EmulatorInfo is the middle leaf under MethodInvoker. Its ClientSerializer and
        ' ConnectionToken steps match FunctionToken's, and its block differs mainly in how
        ' MethodHelper's input is built.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105580))

        ' The middle leaf of every three-leaf group builds MethodHelper's input with
        ' NodeScopeConditionTable rather than Deployment. NodeScope takes five lookups:
        ' NodeService key 317637, one ebf value and three IconSet numbers. The five middle leaves
        ' are EmulatorInfo, FileService, StubSite, ActivityConverter and ConnectionLoader, and all
        ' of them use key 317637 here.
        ElleFen.MethodHelper.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(105584), ElleFen.IconSet.SplitMenu(105588), ElleFen.IconSet.SplitMenu(105592), ElleFen.IconSet.SplitMenu(105596)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105600), ElleFen.IconSet.SplitMenu(105604), ElleFen.IconSet.SplitMenu(105608)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105612), ElleFen.IconSet.SplitMenu(105616)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313604))

        ElleFen.FileConverter.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105620), ElleFen.IconSet.SplitMenu(105624)))

        ElleFen.DeviceService.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105628))

        ' This PartitionScope key is the same one used for FileService, StubSite,
        ' ActivityConverter and ConnectionLoader. Those five middle leaves therefore all receive
        ' one identical lookup result at this step.
        ElleFen.PartitionScope.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317652))

        ElleFen.ContextCollection.SplitMenu(ElleFen.EmulatorInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105632))

        ' TreeNodeStack is the third leaf under MethodInvoker, and its block mirrors
        ' FunctionToken's except for the keys. There are fifteen such leaf blocks, three under
        ' each middle container. A change meant for all leaves has to be repeated in each of them.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105636))

        ElleFen.MethodHelper.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105640)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105644), ElleFen.IconSet.SplitMenu(105648), ElleFen.IconSet.SplitMenu(105652)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105656), ElleFen.IconSet.SplitMenu(105660)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314425))

        ElleFen.FileConverter.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105664), ElleFen.IconSet.SplitMenu(105668)))

        ElleFen.DeviceService.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105672))

        ElleFen.PartitionScope.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317655))

        ElleFen.ContextCollection.SplitMenu(ElleFen.TreeNodeStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105676))

        ' DockingPaneStream is the second middle container. Its leaves are IconEventArgs,
        ' FileService and StreamAttribute, and its block follows MethodInvoker's sequence call for
        ' call.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105680))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me)),
        ElleFen.IconEventArgsConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me)),
        ElleFen.FileServiceConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me)),
        ElleFen.StreamAttributeConditionTable.SplitMenu(Me))

        ElleFen.ConnectionToken.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105684))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105688), ElleFen.IconSet.SplitMenu(105692)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317684))

        ElleFen.FileConverter.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105696), ElleFen.IconSet.SplitMenu(105700)))

        ElleFen.DeviceService.SplitMenu(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105704))

        ' The IconEventArgs leaf block starts here and repeats the FunctionToken sequence:
        ' ClientSerializer, ConnectionToken, MethodHelper, EditorConverter, the common tail,
        ' PartitionScope and ContextCollection.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105708))

        ' Every Deployment value built for a MethodHelper call pairs NodeService key 74561 with a
        ' per-leaf ebf key. The NodeService part is the same for all of them, so only the ebf
        ' lookup distinguishes one leaf's value from another's.
        ElleFen.MethodHelper.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105712)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105716), ElleFen.IconSet.SplitMenu(105720), ElleFen.IconSet.SplitMenu(105724)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105728), ElleFen.IconSet.SplitMenu(105732)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317697))

        ElleFen.FileConverter.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105736), ElleFen.IconSet.SplitMenu(105740)))

        ElleFen.DeviceService.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105744))

        ' PartitionScope here uses key 8740 again, matching FunctionToken's. An edit to what that
        ' key returns reaches both leaves.
        ElleFen.PartitionScope.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8740))

        ElleFen.ContextCollection.SplitMenu(ElleFen.IconEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105748))

        ' This is the FileService leaf, the middle leaf under DockingPaneStream. Like
        ' EmulatorInfo, it builds MethodHelper's input through NodeScopeConditionTable.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105752))

        ElleFen.MethodHelper.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(105756), ElleFen.IconSet.SplitMenu(105760), ElleFen.IconSet.SplitMenu(105764), ElleFen.IconSet.SplitMenu(105768)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105772), ElleFen.IconSet.SplitMenu(105776), ElleFen.IconSet.SplitMenu(105780)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105784), ElleFen.IconSet.SplitMenu(105788)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(316612))

        ElleFen.FileConverter.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105792), ElleFen.IconSet.SplitMenu(105796)))

        ElleFen.DeviceService.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105800))

        ElleFen.PartitionScope.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317652))

        ElleFen.ContextCollection.SplitMenu(ElleFen.FileServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105804))

        ' StreamAttribute is the third leaf under DockingPaneStream and follows the standard leaf
        ' sequence with its own keys.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105808))

        ElleFen.MethodHelper.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105812)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105816), ElleFen.IconSet.SplitMenu(105820), ElleFen.IconSet.SplitMenu(105824)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105828), ElleFen.IconSet.SplitMenu(105832)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317716))

        ElleFen.FileConverter.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105836), ElleFen.IconSet.SplitMenu(105840)))

        ElleFen.DeviceService.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105844))

        ElleFen.PartitionScope.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317729))

        ElleFen.ContextCollection.SplitMenu(ElleFen.StreamAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105848))

        ' SymbolProvider is the third middle container. It adopts SelectionStack, StubSite and
        ' DiskHelper in that order, then receives ConnectionToken and the common tail.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105852))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me)),
        ElleFen.SelectionStackConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me)),
        ElleFen.StubSiteConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me)),
        ElleFen.DiskHelperConditionTable.SplitMenu(Me))

        ElleFen.ConnectionToken.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105856))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105860), ElleFen.IconSet.SplitMenu(105864)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317762))

        ElleFen.FileConverter.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105868), ElleFen.IconSet.SplitMenu(105872)))

        ElleFen.DeviceService.SplitMenu(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105876))

        ' This is the SelectionStack leaf block. Its PartitionScope key further down is shared
        ' with DiskDictionary and StoreLayout.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105880))

        ElleFen.MethodHelper.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105884)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105888), ElleFen.IconSet.SplitMenu(105892), ElleFen.IconSet.SplitMenu(105896)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105900), ElleFen.IconSet.SplitMenu(105904)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317775))

        ElleFen.FileConverter.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105908), ElleFen.IconSet.SplitMenu(105912)))

        ElleFen.DeviceService.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105916))

        ' NodeService key 317810 feeds PartitionScope for SelectionStack, DiskDictionary and
        ' StoreLayout alike, so those three leaves get one identical value at this step.
        ElleFen.PartitionScope.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317810))

        ElleFen.ContextCollection.SplitMenu(ElleFen.SelectionStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105920))

        ' StubSite is the middle leaf under SymbolProvider. It takes MethodHelper input from
        ' NodeScopeConditionTable like the other middle leaves.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105924))

        ElleFen.MethodHelper.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(105928), ElleFen.IconSet.SplitMenu(105932), ElleFen.IconSet.SplitMenu(105936), ElleFen.IconSet.SplitMenu(105940)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105944), ElleFen.IconSet.SplitMenu(105948), ElleFen.IconSet.SplitMenu(105952)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(105956), ElleFen.IconSet.SplitMenu(105960)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(315319))

        ElleFen.FileConverter.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(105964), ElleFen.IconSet.SplitMenu(105968)))

        ElleFen.DeviceService.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105972))

        ElleFen.PartitionScope.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317652))

        ElleFen.ContextCollection.SplitMenu(ElleFen.StubSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105976))

        ' DiskHelper is the last leaf under SymbolProvider, configured with the standard leaf
        ' sequence.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(105980))

        ElleFen.MethodHelper.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(105984)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(105988), ElleFen.IconSet.SplitMenu(105992), ElleFen.IconSet.SplitMenu(105996)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106000), ElleFen.IconSet.SplitMenu(106004)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313632))

        ElleFen.FileConverter.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106008), ElleFen.IconSet.SplitMenu(106012)))

        ElleFen.DeviceService.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106016))

        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317823))

        ElleFen.ContextCollection.SplitMenu(ElleFen.DiskHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106020))

        ' MethodSettings is the fourth middle container. Its leaves are DiskDictionary,
        ' ActivityConverter and ServerSet.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106024))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me)),
        ElleFen.DiskDictionaryConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me)),
        ElleFen.ActivityConverterConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me)),
        ElleFen.ServerSetConditionTable.SplitMenu(Me))

        ElleFen.ConnectionToken.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106028))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106032), ElleFen.IconSet.SplitMenu(106036)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317864))

        ElleFen.FileConverter.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106040), ElleFen.IconSet.SplitMenu(106044)))

        ElleFen.DeviceService.SplitMenu(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106048))

        ' The DiskDictionary leaf starts here. It shares its PartitionScope key with
        ' SelectionStack and StoreLayout.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106052))

        ElleFen.MethodHelper.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106056)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106060), ElleFen.IconSet.SplitMenu(106064), ElleFen.IconSet.SplitMenu(106068)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106072), ElleFen.IconSet.SplitMenu(106076)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317877))

        ElleFen.FileConverter.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106080), ElleFen.IconSet.SplitMenu(106084)))

        ElleFen.DeviceService.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106088))

        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317810))

        ElleFen.ContextCollection.SplitMenu(ElleFen.DiskDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106092))

        ' ActivityConverter is the middle leaf under MethodSettings and uses the five-lookup
        ' NodeScopeConditionTable value for MethodHelper.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106096))

        ElleFen.MethodHelper.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(106100), ElleFen.IconSet.SplitMenu(106104), ElleFen.IconSet.SplitMenu(106108), ElleFen.IconSet.SplitMenu(106112)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106116), ElleFen.IconSet.SplitMenu(106120), ElleFen.IconSet.SplitMenu(106124)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106128), ElleFen.IconSet.SplitMenu(106132)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314375))

        ElleFen.FileConverter.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106136), ElleFen.IconSet.SplitMenu(106140)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106144))

        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317652))

        ElleFen.ContextCollection.SplitMenu(ElleFen.ActivityConverterConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106148))

        ' ServerSet is the last leaf under MethodSettings.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106152))

        ElleFen.MethodHelper.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106156)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106160), ElleFen.IconSet.SplitMenu(106164), ElleFen.IconSet.SplitMenu(106168)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106172), ElleFen.IconSet.SplitMenu(106176)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317013))

        ElleFen.FileConverter.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106180), ElleFen.IconSet.SplitMenu(106184)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106188))

        ElleFen.PartitionScope.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317916))

        ElleFen.ContextCollection.SplitMenu(ElleFen.ServerSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106192))

        ' AddinSerializer is the fifth and final middle container under ActionOptions. Its leaves
        ' are StoreLayout, ConnectionLoader and NetworkInfo.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106196))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me)),
        ElleFen.StoreLayoutConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me)),
        ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me)),
        ElleFen.NetworkInfoConditionTable.SplitMenu(Me))

        ElleFen.ConnectionToken.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106200))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106204), ElleFen.IconSet.SplitMenu(106208)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317961))

        ElleFen.FileConverter.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106212), ElleFen.IconSet.SplitMenu(106216)))

        ElleFen.DeviceService.SplitMenu(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106220))

        ' The StoreLayout leaf starts here. Its PartitionScope uses the key shared with
        ' SelectionStack and DiskDictionary.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106224))

        ElleFen.MethodHelper.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106228)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106232), ElleFen.IconSet.SplitMenu(106236), ElleFen.IconSet.SplitMenu(106240)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106244), ElleFen.IconSet.SplitMenu(106248)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317974))

        ElleFen.FileConverter.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106252), ElleFen.IconSet.SplitMenu(106256)))

        ElleFen.DeviceService.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106260))

        ElleFen.PartitionScope.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317810))

        ElleFen.ContextCollection.SplitMenu(ElleFen.StoreLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106264))

        ' ConnectionLoader is the middle leaf under AddinSerializer and follows the
        ' NodeScopeConditionTable pattern.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106268))

        ElleFen.MethodHelper.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(106272), ElleFen.IconSet.SplitMenu(106276), ElleFen.IconSet.SplitMenu(106280), ElleFen.IconSet.SplitMenu(106284)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106288), ElleFen.IconSet.SplitMenu(106292), ElleFen.IconSet.SplitMenu(106296)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106300), ElleFen.IconSet.SplitMenu(106304)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313619))

        ElleFen.FileConverter.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106308), ElleFen.IconSet.SplitMenu(106312)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106316))

        ElleFen.PartitionScope.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317652))

        ElleFen.ContextCollection.SplitMenu(ElleFen.ConnectionLoaderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106320))

        ' NetworkInfo is the last of the fifteen leaves under ActionOptions.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106324))

        ElleFen.MethodHelper.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106328)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106332), ElleFen.IconSet.SplitMenu(106336), ElleFen.IconSet.SplitMenu(106340)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106344), ElleFen.IconSet.SplitMenu(106348)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314664))

        ElleFen.FileConverter.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106352), ElleFen.IconSet.SplitMenu(106356)))

        ElleFen.DeviceService.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106360))

        ElleFen.PartitionScope.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318005))

        ElleFen.ContextCollection.SplitMenu(ElleFen.NetworkInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106364))

        ' ConditionSerializer is a separate top-level container. Unlike the leaves, its
        ' ClientSerializer call receives an OptionsDesigner value built from three lookups instead
        ' of DatabaseQueue.SplitMenu(). It also opens with DirectoryTree where the middle
        ' containers use ContextProviderConditionTable.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106368), ElleFen.IconSet.SplitMenu(106372), ElleFen.IconSet.SplitMenu(106376)))

        ElleFen.DirectoryTree.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106380))

        ' Nine children are placed under ConditionSerializer in this order: OutlineQueue,
        ' ViewManager, ConditionStack, TextFile, FormInvoker, SymbolHelper, FormLayout,
        ' ComponentConverter and AssemblySet. Each is configured in its own block below, in the
        ' same order.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.OutlineQueueConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.ViewManagerConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.ConditionStackConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.TextFileConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.FormInvokerConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.SymbolHelperConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.FormLayoutConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.ComponentConverterConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me)),
        ElleFen.AssemblySetConditionTable.SplitMenu(Me))

        ' ConditionSerializer then gets ConnectionToken and the common tail, like the middle
        ' containers under ActionOptions.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106384))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106388), ElleFen.IconSet.SplitMenu(106392)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314388))

        ElleFen.FileConverter.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106396), ElleFen.IconSet.SplitMenu(106400)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106404))

        ' OutlineQueue's block uses four calls found nowhere else in this group: VectorContext and
        ' DriveDictionary with OptionsDesigner values, and ConnectionManager.ClearContext with a
        ' Boolean. ProjectSettings opens it as it does for the top-level components.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106408))

        ElleFen.VectorContext.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106412), ElleFen.IconSet.SplitMenu(106416), ElleFen.IconSet.SplitMenu(106420)))

        ' OutlineQueue's MethodHelper value is built with Deployment, using the same NodeService
        ' key 74561 as the leaf blocks.
        ElleFen.MethodHelper.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106424)))

        ElleFen.DriveDictionary.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106428), ElleFen.IconSet.SplitMenu(106432), ElleFen.IconSet.SplitMenu(106436)))

        ' The <> 0 comparison turns an integer lookup into the Boolean argument. Any non-zero
        ' result gives True and zero gives False, so a lookup returning 1 or 7 passes True. Every
        ' Boolean setting in this method is produced the same way.
        ElleFen.ConnectionManager.ClearContext(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106440) <> 0)

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106444), ElleFen.IconSet.SplitMenu(106448)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318034))

        ElleFen.FileConverter.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106452), ElleFen.IconSet.SplitMenu(106456)))

        ElleFen.DeviceService.SplitMenu(ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106460))

        ' ControlScope takes three values: the BookmarkType component, the component being
        ' configured, and a NodeService value. The same BookmarkType component is linked this way
        ' to eight components: OutlineQueue, ViewManager, TextFile, FormLayout, AssemblySet,
        ' ConditionHelper, Group and ActivatorAttribute. Its own settings come only near the end
        ' of the method.
        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.OutlineQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318045))

        ' ViewManager, TextFile, FormLayout and AssemblySet each run the same fifteen calls in the
        ' same order. The calls run from DirectoryTree to FunctionManager, and only the keys and
        ' the resource name differ. A new setting for one of these four is best added to all four
        ' at the same position.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106464))

        ' ImageQueue receives the result of a separate MemoryHelper.SplitMenu() call for each
        ' component in this family rather than one value held in a local.
        ElleFen.ImageQueue.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106468))

        ' PaneOptions.SplitMenu(ViewManager) yields a value tied to ViewManager that is configured
        ' three times: ConfigList with a number, then OutlineSerializer and RegistryType with
        ' OptionsDesigner values. Each of the three calls obtains it again through PaneOptions.
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(106472))

        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106476), ElleFen.IconSet.SplitMenu(106480), ElleFen.IconSet.SplitMenu(106484)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106488), ElleFen.IconSet.SplitMenu(106492), ElleFen.IconSet.SplitMenu(106496)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106500))

        ' ComponentToken's value is read from the resource manager. PathCollection.SplitMenu takes
        ' resources and a NodeService-derived name, and
        ' ReferenceAttributePartitionSettings.SplitMenu converts the result before it is applied.
        ' This is what ties ViewManager to the resource manager built at the top.
        ElleFen.ComponentToken.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318195))))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106504), ElleFen.IconSet.SplitMenu(106508)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318230))

        ElleFen.FileConverter.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106512), ElleFen.IconSet.SplitMenu(106516)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106520))

        ' LineInvoker and FunctionManager, the last two calls of this family, both take Booleans
        ' produced by the <> 0 test on their own lookups.
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106524) <> 0)

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318253))

        ElleFen.FunctionManager.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106528) <> 0)

        ' ConditionStack, FormInvoker and ComponentConverter share a second sequence that also
        ' assigns properties directly on the accessor's result: Colors, Caption, Image, AddPage,
        ' LineColor and ResolveMenu. Each assignment obtains the component again through
        ' ConditionStackConditionTable.SplitMenu(Me).
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ' Colors is set to ViewProviderPartitionSettings.SplitMenu applied to one lookup, so the
        ' value assigned is whatever that conversion returns for the number.
        ElleFen.ConditionStackConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(106532))

        ' Caption is assigned the empty literal for all three components in this family. Any
        ' caption text they should show has to be set here instead.
        ElleFen.ConditionStackConditionTable.SplitMenu(Me).Caption = ""

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106536))

        ' AssemblyQueueConditionTable receives a Deployment value built from NodeService key
        ' 317637, the key the NodeScope calls use, rather than key 74561 used by the leaf
        ' MethodHelper calls.
        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(106540)))

        ' Image comes from DiskInvokerPartitionSettings.nextVersion, a member of that ElleFen
        ' type. It is not the form's own nextVersion field assigned at the top of the method.
        ElleFen.ConditionStackConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106544), ElleFen.IconSet.SplitMenu(106548)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318344))

        ' AddPage is written twice, and both writes run in this order. This first write goes
        ' through CType to ElleFen.AspectConverter, so it targets AspectConverter's AddPage member
        ' and passes a Boolean from the <> 0 test. The next line writes AddPage through the
        ' accessor's declared type with the raw lookup number. If both resolve to the same member,
        ' the second write is the one left in place.
        CType(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(106552) <> 0

        ElleFen.ConditionStackConditionTable.SplitMenu(Me).AddPage = ElleFen.IconSet.SplitMenu(106556)

        ' LineColor takes EditorTable.SplitMenu(). The same call also supplies SymbolHelper's
        ' EditorConverter value and cell style 5's ConfigLoader setting.
        ElleFen.ConditionStackConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()

        ElleFen.FileConverter.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106560), ElleFen.IconSet.SplitMenu(106564)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106568))

        ' ResourceStreamConditionTable receives the same NodeService key as BuilderSerializer a
        ' few calls earlier, so both get one identical lookup result. FormInvoker and
        ' ComponentConverter repeat this pairing with their own shared keys.
        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.ConditionStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318344))

        ' ResolveMenu ends this family's sequence and takes a Boolean from the <> 0 test.
        ElleFen.ConditionStackConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(106572) <> 0

        ' TextFile repeats ViewManager's fifteen-call sequence. Its ComponentToken value is again
        ' read from the resource manager, under its own NodeService-derived name.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106576))

        ElleFen.ImageQueue.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106580))

        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(106584))

        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106588), ElleFen.IconSet.SplitMenu(106592), ElleFen.IconSet.SplitMenu(106596)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106600), ElleFen.IconSet.SplitMenu(106604), ElleFen.IconSet.SplitMenu(106608)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106612))

        ElleFen.ComponentToken.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318367))))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106616), ElleFen.IconSet.SplitMenu(106620)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318414))

        ElleFen.FileConverter.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106624), ElleFen.IconSet.SplitMenu(106628)))

        ElleFen.DeviceService.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106632))

        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106636) <> 0)

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318449))

        ElleFen.FunctionManager.SplitMenu(ElleFen.TextFileConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106640) <> 0)

        ' FormInvoker repeats the ConditionStack sequence, including the double AddPage write and
        ' the matching BuilderSerializer and ResourceStream key.
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(106644))

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).Caption = ""

        ElleFen.ConnectionToken.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106648))

        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(106652)))

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106656), ElleFen.IconSet.SplitMenu(106660)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318574))

        CType(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(106664) <> 0

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).AddPage = ElleFen.IconSet.SplitMenu(106668)

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()

        ElleFen.FileConverter.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106672), ElleFen.IconSet.SplitMenu(106676)))

        ElleFen.DeviceService.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106680))

        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.FormInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318574))

        ElleFen.FormInvokerConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(106684) <> 0

        ' SymbolHelper is configured like a leaf, with two differences. MethodHelper's input comes
        ' from ActionManager.SplitMenu, which takes a NodeService lookup, an ebf lookup and one
        ' IconSet number. EditorConverter receives EditorTable.SplitMenu() instead of an
        ' OptionsDesigner value. SymbolHelper also gets ContextCollection but no PartitionScope
        ' call.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106688))

        ElleFen.MethodHelper.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me),
        ElleFen.ActionManager.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106692), ElleFen.IconSet.SplitMenu(106696)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.EditorTable.SplitMenu())

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106700), ElleFen.IconSet.SplitMenu(106704)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313656))

        ElleFen.FileConverter.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106708), ElleFen.IconSet.SplitMenu(106712)))

        ElleFen.DeviceService.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106716))

        ElleFen.ContextCollection.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106720))

        ' FormLayout is the third member of the ViewManager family and follows the same fifteen
        ' calls.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106724))

        ElleFen.ImageQueue.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106728))

        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(106732))

        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106736), ElleFen.IconSet.SplitMenu(106740), ElleFen.IconSet.SplitMenu(106744)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106748), ElleFen.IconSet.SplitMenu(106752), ElleFen.IconSet.SplitMenu(106756)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106760))

        ElleFen.ComponentToken.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318597))))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106764), ElleFen.IconSet.SplitMenu(106768)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318630))

        ElleFen.FileConverter.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106772), ElleFen.IconSet.SplitMenu(106776)))

        ElleFen.DeviceService.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106780))

        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106784) <> 0)

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318651))

        ElleFen.FunctionManager.SplitMenu(ElleFen.FormLayoutConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106788) <> 0)

        ' ComponentConverter is the third member of the ConditionStack family, with its own shared
        ' key for BuilderSerializer and ResourceStream.
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(106792))

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).Caption = ""

        ElleFen.ConnectionToken.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106796))

        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(106800)))

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106804), ElleFen.IconSet.SplitMenu(106808)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))

        CType(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(106812) <> 0

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).AddPage = ElleFen.IconSet.SplitMenu(106816)

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()

        ElleFen.FileConverter.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106820), ElleFen.IconSet.SplitMenu(106824)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106828))

        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.ComponentConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))

        ElleFen.ComponentConverterConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(106832) <> 0

        ' AssemblySet is the last child of ConditionSerializer and the fourth member of the
        ' ViewManager family.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106836))

        ElleFen.ImageQueue.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ElleFen.ConnectionToken.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106840))

        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(106844))

        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106848), ElleFen.IconSet.SplitMenu(106852), ElleFen.IconSet.SplitMenu(106856)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(106860), ElleFen.IconSet.SplitMenu(106864), ElleFen.IconSet.SplitMenu(106868)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106872))

        ElleFen.ComponentToken.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318787))))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(106876), ElleFen.IconSet.SplitMenu(106880)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318816))

        ElleFen.FileConverter.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(106884), ElleFen.IconSet.SplitMenu(106888)))

        ElleFen.DeviceService.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106892))

        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106896) <> 0)

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318833))

        ElleFen.FunctionManager.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106900) <> 0)

        ' Configuration of PartitionQueue begins here. Its column collection is read below as a
        ' DataGridViewColumnCollection. The block opens with two Boolean settings, then
        ' interleaves the cell styles with grid settings.
        ElleFen.ComponentOptionsConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106904) <> 0)

        ElleFen.FormHelperConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106908) <> 0)

        ' Cell style 1 gets two settings, ConfigLoader with a StoreInvoker value and
        ' FunctionEventArgs with a Deployment value. CommandFactoryConditionTable then receives it
        ' with PartitionQueue. Every style is filled in before its hand-over call, following this
        ' order.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle1, ElleFen.StoreInvokerConditionTable.SplitMenu())

        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle1, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106912)))

        ElleFen.CommandFactoryConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), DataGridViewCellStyle1)

        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106916))

        ' ConditionStream and the other numeric grid settings each take one IconSet number, so
        ' their effect depends entirely on the lookup for that key.
        ElleFen.ConditionStreamConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106920))

        ' Cell style 2 gets seven settings before ActivatorSetConditionTable receives it:
        ' ControlInvoker, ConfigLoader, FunctionEventArgs, StoreProvider, ConfigScope, Menu and
        ' CommandOptions. Styles 3 and 4 repeat this sequence. Style 3 alone takes DeploymentTable
        ' and ControlEditor values where styles 2 and 4 take DockingPaneFactory and
        ' StubCollection.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle2, ElleFen.IconSet.SplitMenu(106924))

        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())

        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle2, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106928)))

        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.StubCollectionConditionTable.SplitMenu())

        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.ActivityLoaderConditionTable.SplitMenu())

        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.DatabaseOptionsConditionTable.SplitMenu())

        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle2,
        ElleFen.IconSet.SplitMenu(106932))

        ElleFen.ActivatorSetConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), DataGridViewCellStyle2)

        ' TemplateService and MenuItemResolver each set one numeric value on the grid between the
        ' style 2 hand-over and the column batch.
        ElleFen.TemplateServiceConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(106936))

        ElleFen.MenuItemResolverConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me),
        ElleFen.IconSet.SplitMenu(106940))

        ' The grid's columns are added in one batch. columnCollection1 is PartitionQueue's column
        ' collection, columnArray1's length comes from one IconSet lookup, and each slot index
        ' comes from another lookup. A lookup that returns an index at or beyond the array's
        ' length makes that assignment throw an IndexOutOfRangeException.
        Dim columnCollection1 As System.Windows.Forms.DataGridViewColumnCollection = ElleFen.OutlineOptions.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me))
        Dim columnArray1 As System.Windows.Forms.DataGridViewColumn() = ElleFen.ProcessInfoPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(106944))
        ' Which slot each column lands in depends on the index lookup, not on the order of these
        ' assignment lines. If the array comes back newly allocated, any slot that no assignment
        ' reaches stays Nothing when the array is handed over.
        columnArray1(ElleFen.IconSet.SplitMenu(106948)) = ElleFen.FormInfoConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106952)) = ElleFen.DialogSerializerConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106956)) = ElleFen.MemoryInvokerConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106960)) = ElleFen.DialogDictionaryConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106964)) = ElleFen.TextFileTokenConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106968)) = ElleFen.PackageCollectionConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106972)) = ElleFen.AssistantManagerConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106976)) = ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106980)) = ElleFen.EmulatorTokenConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106984)) = ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me)
        columnArray1(ElleFen.IconSet.SplitMenu(106988)) = ElleFen.AssistantTreeConditionTable.SplitMenu(Me)
        ' StoreTokenConditionTable.SplitMenu hands the collection and the filled array over
        ' together. This happens before each column's individual settings further down, and those
        ' later calls reach each column through its own accessor rather than through the array.
        ElleFen.StoreTokenConditionTable.SplitMenu(columnCollection1, columnArray1)

        ' Cell style 3 follows the style 2 sequence with its own keys, and
        ' MenuDictionaryConditionTable receives it with PartitionQueue.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle3, ElleFen.IconSet.SplitMenu(106992))

        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.DeploymentTableConditionTable.SplitMenu())

        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle3, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(106996)))

        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.ControlEditorConditionTable.SplitMenu())

        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.ActivityLoaderConditionTable.SplitMenu())

        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.DatabaseOptionsConditionTable.SplitMenu())

        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle3,
        ElleFen.IconSet.SplitMenu(107000))

        ElleFen.MenuDictionaryConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), DataGridViewCellStyle3)

        ' SymbolConverter, AspectScope and DomainSerializer set Booleans on the grid.
        ' PackageConverter receives the result of LineStack.SplitMenu(), a value not drawn from
        ' IconSet.
        ElleFen.SymbolConverterConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107004) <> 0)

        ElleFen.PackageConverterConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.LineStack.SplitMenu())

        ' The grid also gets the common tail, spread across this stretch: MenuItemCollection, then
        ' BuilderSerializer, then FileConverter and DeviceService near the end of the grid block.
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me),
        New System.Drawing.Point(ElleFen.IconSet.SplitMenu(107008), ElleFen.IconSet.SplitMenu(107012)))

        ElleFen.AspectScopeConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107016) <> 0)

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318886))

        ElleFen.DomainSerializerConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107020) <> 0)

        ' Cell style 4 repeats style 2's factories and is handed to
        ' ControlConverterConditionTable, which is why the two styles differ only in their keys.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle4, ElleFen.IconSet.SplitMenu(107024))

        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())

        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle4, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107028)))

        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.StubCollectionConditionTable.SplitMenu())

        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.ActivityLoaderConditionTable.SplitMenu())

        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.DatabaseOptionsConditionTable.SplitMenu())

        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle4,
        ElleFen.IconSet.SplitMenu(107032))

        ElleFen.ControlConverterConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me),
         DataGridViewCellStyle4)

        ElleFen.EmulatorTypeConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107036))

        ElleFen.QueueInvokerConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me),
        ElleFen.IconSet.SplitMenu(107040))

        ' Cell style 5 gets only two settings before ProcessHelperConditionTable takes it:
        ' ConfigLoader with EditorTable.SplitMenu(), and FunctionEventArgs with a Deployment
        ' value.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle5, ElleFen.EditorTable.SplitMenu())

        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle5, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107044)))

        ElleFen.ProcessHelperConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), DataGridViewCellStyle5)

        ' VectorSerializerConditionTable.SplitMenu(PartitionQueue) yields a value belonging to the
        ' grid. That value receives two numbers, through ConditionSite and NetworkEventArgs, and
        ' each of the two calls obtains it from the grid again.
        ElleFen.ConditionSite.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(
                ElleFen.PartitionQueueConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(107048))

        ElleFen.NetworkEventArgs.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(
                ElleFen.PartitionQueueConditionTable.SplitMenu(Me)),
                ElleFen.IconSet.SplitMenu(107052))

        ElleFen.PackageServiceConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me),
        ElleFen.IconSet.SplitMenu(107056))

        ElleFen.FileConverter.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107060), ElleFen.IconSet.SplitMenu(107064)))

        ElleFen.DeviceService.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107068))

        ' Per-column settings start with FormInfo, the column assigned first above. Its block
        ' differs from the other ten: it has no ProcessSettings or ActivatorDesigner call and ends
        ' with a NodeFactory Boolean instead.
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.FormInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(62285))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.FormInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318905))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.FormInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107072) <> 0)

        ElleFen.NodeFactory.SplitMenu(ElleFen.FormInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107076) <> 0)

        ' The remaining ten columns share five calls in a fixed order. DomainAttribute comes first
        ' with a NodeService value, then ProcessSettings with a number, XmlFileEventArgs with
        ' another NodeService value, AssemblyOptions with a Boolean, and ActivatorDesigner with a
        ' number.
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DialogSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76056))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.DialogSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107080))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DialogSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318914))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DialogSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107084) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.DialogSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107088))

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.MemoryInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76080))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.MemoryInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107092))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.MemoryInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318927))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.MemoryInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107096) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.MemoryInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107100))

        ' Cell style 6 is set up with a NodeService value and
        ' FormCollectionPartitionSettings.nextVersion. DomainTreeConditionTable then receives it
        ' with the DialogDictionary column. DialogDictionary is the first of three columns given a
        ' dedicated style ahead of their five standard settings.
        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.NodeService.SplitMenu(145104))

        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.FormCollectionPartitionSettings.nextVersion)

        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), DataGridViewCellStyle6)

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(68591))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107104))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318938))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107108) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.DialogDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107112))

        ' TextFileToken, PackageCollection, AssistantManager, ToolbarSerializer and EmulatorToken
        ' take no dedicated style. Each gets only the five standard column calls with its own
        ' keys.
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.TextFileTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79224))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.TextFileTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107116))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.TextFileTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318953))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.TextFileTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107120) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.TextFileTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107124))

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.PackageCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79241))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.PackageCollectionConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107128))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.PackageCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318972))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.PackageCollectionConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107132) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.PackageCollectionConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107136))

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.AssistantManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79262))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.AssistantManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107140))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.AssistantManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318995))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.AssistantManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107144) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.AssistantManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107148))

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(84572))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107152))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319016))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107156) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.ToolbarSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107160))

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.EmulatorTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79709))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.EmulatorTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107164))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.EmulatorTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319029))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.EmulatorTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107168) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.EmulatorTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107172))

        ' Cell style 7 gets ControlInvoker, RegistryEventArgs and DockingPaneLoader settings, then
        ' goes to DomainTreeConditionTable with the TreeNodeSerializer column.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle7, ElleFen.IconSet.SplitMenu(107176))

        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.NodeService.SplitMenu(319042))

        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle7,
        ElleFen.FormCollectionPartitionSettings.nextVersion)

        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me),
        DataGridViewCellStyle7)

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319047))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107180))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319058))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107184) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.TreeNodeSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107188))

        ' Cell style 8 is given the same NodeService key for RegistryEventArgs as style 7, so both
        ' styles get one identical value there. Style 8 has no DockingPaneLoader call. It is then
        ' given to the AssistantTree column.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle8, ElleFen.IconSet.SplitMenu(107192))

        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.NodeService.SplitMenu(319042))

        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle8)

        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319073))

        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107196))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319084))

        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107200) <> 0)

        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.AssistantTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107204))

        ' CommandDesigner is one of the seven components placed directly on the form at the end.
        ' It is configured like a leaf, but opens with ProjectSettings and has no ConnectionToken
        ' call.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107208))

        ElleFen.ClientSerializer.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.MethodHelper.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107212)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107216), ElleFen.IconSet.SplitMenu(107220), ElleFen.IconSet.SplitMenu(107224)))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(107228), ElleFen.IconSet.SplitMenu(107232)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319099))

        ElleFen.FileConverter.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107236), ElleFen.IconSet.SplitMenu(107240)))

        ElleFen.DeviceService.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107244))

        ElleFen.PartitionScope.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319130))

        ElleFen.ContextCollection.SplitMenu(ElleFen.CommandDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107248))

        ' ConditionHelper, Group and ActivatorAttribute use a common sequence built around
        ' GroupStack, ToolboxList, StubTree and DockingPaneConverter. Group and ActivatorAttribute
        ' also get a Dialog Boolean that ConditionHelper does not.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107252))

        ElleFen.GroupStack.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107256), ElleFen.IconSet.SplitMenu(107260), ElleFen.IconSet.SplitMenu(107264)))

        ElleFen.ImageQueue.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ' ToolboxList and RegistryType both act on PaneOptions.SplitMenu(ConditionHelper),
        ' obtained afresh for each call, the same way the ViewManager family configures its pane
        ' value.
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107268), ElleFen.IconSet.SplitMenu(107272), ElleFen.IconSet.SplitMenu(107276)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107280), ElleFen.IconSet.SplitMenu(107284), ElleFen.IconSet.SplitMenu(107288)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107292))

        ElleFen.MethodHelper.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107296)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107300), ElleFen.IconSet.SplitMenu(107304), ElleFen.IconSet.SplitMenu(107308)))

        ' ConditionHelper's ComponentToken value is read from the resource manager, the same as
        ' for ActivatorAttribute. Group instead takes MethodSiteConditionTable.SplitMenu().
        ElleFen.ComponentToken.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319173))))

        ElleFen.FormList.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107312))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(107316), ElleFen.IconSet.SplitMenu(107320)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319202))

        ElleFen.FileConverter.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107324), ElleFen.IconSet.SplitMenu(107328)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107332))

        ' StubTree is looked up with NodeService key 319219. The same key is given later to
        ' ServerManagerConditionTable for the ActivityHelper menu item, so both receive one
        ' identical lookup result.
        ElleFen.StubTree.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319219))

        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107336))

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319228))

        ElleFen.FunctionManager.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107340) <> 0)

        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107344))

        ElleFen.GroupStack.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107348), ElleFen.IconSet.SplitMenu(107352), ElleFen.IconSet.SplitMenu(107356)))

        ElleFen.ImageQueue.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ' The Dialog Boolean appears only on Group and ActivatorAttribute, placed right after
        ' ImageQueue in both blocks.
        ElleFen.Dialog.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107360) <> 0)

        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107364), ElleFen.IconSet.SplitMenu(107368), ElleFen.IconSet.SplitMenu(107372)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107376), ElleFen.IconSet.SplitMenu(107380), ElleFen.IconSet.SplitMenu(107384)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107388))

        ElleFen.MethodHelper.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107392)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107396), ElleFen.IconSet.SplitMenu(107400), ElleFen.IconSet.SplitMenu(107404)))

        ' Group's ComponentToken value comes from MethodSiteConditionTable.SplitMenu() rather than
        ' from the resource manager used by its two siblings, so renaming a resource does not
        ' affect Group.
        ElleFen.ComponentToken.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.MethodSiteConditionTable.SplitMenu())

        ElleFen.FormList.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107408))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(107412), ElleFen.IconSet.SplitMenu(107416)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319289))

        ElleFen.FileConverter.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107420), ElleFen.IconSet.SplitMenu(107424)))

        ElleFen.DeviceService.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107428))

        ' Group's StubTree key 319310 matches the ServerManager key of the ConnectionEventArgs
        ' menu item, so those two settings always receive the same value.
        ElleFen.StubTree.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319310))

        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107432))

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319329))

        ElleFen.FunctionManager.SplitMenu(ElleFen.GroupConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107436) <> 0)

        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107440))

        ElleFen.GroupStack.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107444), ElleFen.IconSet.SplitMenu(107448), ElleFen.IconSet.SplitMenu(107452)))

        ElleFen.ImageQueue.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())

        ElleFen.Dialog.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107456) <> 0)

        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107460), ElleFen.IconSet.SplitMenu(107464), ElleFen.IconSet.SplitMenu(107468)))

        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107472), ElleFen.IconSet.SplitMenu(107476), ElleFen.IconSet.SplitMenu(107480)))

        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107484))

        ElleFen.MethodHelper.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107488)))

        ElleFen.EditorConverter.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107492), ElleFen.IconSet.SplitMenu(107496), ElleFen.IconSet.SplitMenu(107500)))

        ElleFen.ComponentToken.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319418))))

        ElleFen.FormList.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107504))

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(107508), ElleFen.IconSet.SplitMenu(107512)))

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319445))

        ElleFen.FileConverter.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107516), ElleFen.IconSet.SplitMenu(107520)))

        ElleFen.DeviceService.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107524))

        ' ActivatorAttribute's StubTree key 313004 is also used for the MethodScope menu item's
        ' ServerManager call.
        ElleFen.StubTree.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313004))

        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107528))

        ElleFen.ControlScope.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319460))

        ElleFen.FunctionManager.SplitMenu(ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107532) <> 0)

        ' ClientSet receives a Deployment value through FormSettingsConditionTable. Its items are
        ' then added in one batch: itemArray1 is sized and indexed by IconSet lookups just like
        ' the column array. LineListConditionTable.SplitMenu hands over the collection obtained
        ' from ProjectContextConditionTable together with the array.
        ElleFen.FormSettingsConditionTable.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(107536)))

        Dim itemCollection1 As System.Windows.Forms.ToolStripItemCollection = ElleFen.ProjectContextConditionTable.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me))
        Dim itemArray1 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(107540))
        ' Of these thirteen items, DialogLoader and TreeNodeDictionary later receive item lists of
        ' their own through DirectoryTypeConditionTable, so the item tree has a second level under
        ' those two entries. A wrong index lookup here throws an IndexOutOfRangeException just as
        ' it does for the columns.
        itemArray1(ElleFen.IconSet.SplitMenu(107544)) = ElleFen.MethodEventArgsConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107548)) = ElleFen.PcitureDesignerConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107552)) = ElleFen.ReferenceConverterConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107556)) = ElleFen.DeviceQueueConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107560)) = ElleFen.DiskConverterConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107564)) = ElleFen.ActivityHelperConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107568)) = ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107572)) = ElleFen.MethodScopeConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107576)) = ElleFen.VectorDesignerConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107580)) = ElleFen.SolutionConverterConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107584)) = ElleFen.DialogLoaderConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107588)) = ElleFen.ActivatorTableConditionTable.SplitMenu(Me)
        itemArray1(ElleFen.IconSet.SplitMenu(107592)) = ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(itemCollection1, itemArray1)

        ' ClientSet's BuilderSerializer uses NodeService key 319549, which DeviceInfo uses too.
        ' ClientSet then gets AssistantProvider and a Size, but no MenuItemCollection point.
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319549))

        ElleFen.AssistantProviderConditionTable.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107596))

        ElleFen.FileConverter.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107600), ElleFen.IconSet.SplitMenu(107604)))

        ' Each item here gets up to five calls. StoreCollection takes an OptionsDesigner value,
        ' DriveStack an image source, ReferenceInfo and ServerManager NodeService values, and
        ' FileList a Size. Some items, such as DiskConverter, VectorDesigner and ActivatorTable,
        ' get only ReferenceInfo and FileList.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.MethodEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107608), ElleFen.IconSet.SplitMenu(107612), ElleFen.IconSet.SplitMenu(107616)))

        ' For MethodEventArgs, PcitureDesigner, ReferenceConverter, FileEditor and PathInvoker,
        ' the DriveStack value is read from the resource manager. Every other item with a
        ' DriveStack call takes PcitureSerializerConditionTable.SplitMenu() instead.
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.MethodEventArgsConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319584))))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.MethodEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319631))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.MethodEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107620), ElleFen.IconSet.SplitMenu(107624)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.MethodEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319666))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PcitureDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107628), ElleFen.IconSet.SplitMenu(107632), ElleFen.IconSet.SplitMenu(107636)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.PcitureDesignerConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319679))))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PcitureDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319730))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PcitureDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107640), ElleFen.IconSet.SplitMenu(107644)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PcitureDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319769))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ReferenceConverterConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107648), ElleFen.IconSet.SplitMenu(107652), ElleFen.IconSet.SplitMenu(107656)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ReferenceConverterConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319788))))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ReferenceConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319843))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ReferenceConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107660), ElleFen.IconSet.SplitMenu(107664)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ReferenceConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319886))

        ' DeviceQueue's DriveStack value comes from PcitureSerializerConditionTable.SplitMenu(),
        ' the source shared by every DriveStack call that does not read the resource manager.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DeviceQueueConditionTable.SplitMenu(Me),
        ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107668), ElleFen.IconSet.SplitMenu(107672), ElleFen.IconSet.SplitMenu(107676)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.DeviceQueueConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DeviceQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319909))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DeviceQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107680), ElleFen.IconSet.SplitMenu(107684)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DeviceQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319944))

        ' DiskConverter gets only ReferenceInfo and FileList, with no StoreCollection, DriveStack
        ' or ServerManager call.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DiskConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319957))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DiskConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107688), ElleFen.IconSet.SplitMenu(107692)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ActivityHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107696), ElleFen.IconSet.SplitMenu(107700), ElleFen.IconSet.SplitMenu(107704)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ActivityHelperConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivityHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319996))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivityHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107708), ElleFen.IconSet.SplitMenu(107712)))

        ' ActivityHelper's ServerManager key 319219 is the same key used for ConditionHelper's
        ' StubTree.
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ActivityHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319219))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107716), ElleFen.IconSet.SplitMenu(107720), ElleFen.IconSet.SplitMenu(107724)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320039))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107728), ElleFen.IconSet.SplitMenu(107732)))

        ' ConnectionEventArgs shares key 319310 with Group's StubTree at this step.
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ConnectionEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319310))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.MethodScopeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107736), ElleFen.IconSet.SplitMenu(107740), ElleFen.IconSet.SplitMenu(107744)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.MethodScopeConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.MethodScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320080))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.MethodScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107748), ElleFen.IconSet.SplitMenu(107752)))

        ' MethodScope shares key 313004 with ActivatorAttribute's StubTree.
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.MethodScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313004))

        ' VectorDesigner is another item with only ReferenceInfo and FileList.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.VectorDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320119))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.VectorDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107756), ElleFen.IconSet.SplitMenu(107760)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.SolutionConverterConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107764), ElleFen.IconSet.SplitMenu(107768), ElleFen.IconSet.SplitMenu(107772)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.SolutionConverterConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SolutionConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320158))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SolutionConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107776), ElleFen.IconSet.SplitMenu(107780)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.SolutionConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320215))

        ' DialogLoader's sub-items come from DirectoryTypeConditionTable, while ClientSet and
        ' DeviceInfo use ProjectContextConditionTable. Its twelve items are added through the same
        ' LineListConditionTable call and the same lookup-indexed array scheme.
        Dim itemCollection2 As System.Windows.Forms.ToolStripItemCollection = ElleFen.DirectoryTypeConditionTable.SplitMenu(ElleFen.DialogLoaderConditionTable.SplitMenu(Me))
        Dim itemArray2 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(107784))
        itemArray2(ElleFen.IconSet.SplitMenu(107788)) = ElleFen.ContextOptionsConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107792)) = ElleFen.OptionsListConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107796)) = ElleFen.GroupTokenConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107800)) = ElleFen.OutlineDesignerConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107804)) = ElleFen.GroupInvokerConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107808)) = ElleFen.ActivatorTypeConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107812)) = ElleFen.PageSetConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107816)) = ElleFen.DeviceDesignerConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107820)) = ElleFen.ConfigFactoryConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107824)) = ElleFen.ConditionSettingsConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107828)) = ElleFen.ComponentInvokerConditionTable.SplitMenu(Me)
        itemArray2(ElleFen.IconSet.SplitMenu(107832)) = ElleFen.BuilderInvokerConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(itemCollection2, itemArray2)

        ' DialogLoader's own settings follow only after its sub-items are handed over, and it has
        ' no DriveStack call.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DialogLoaderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107836), ElleFen.IconSet.SplitMenu(107840), ElleFen.IconSet.SplitMenu(107844)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DialogLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320240))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DialogLoaderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107848), ElleFen.IconSet.SplitMenu(107852)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DialogLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320289))

        ' ContextOptions is the only item to get MemoryCollection and DirectoryScope calls. It
        ' also gets a BookmarkHelper Boolean before the usual item settings.
        ElleFen.MemoryCollectionConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107856) <> 0)

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107860) <> 0)

        ElleFen.DirectoryScopeConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107864))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107868), ElleFen.IconSet.SplitMenu(107872), ElleFen.IconSet.SplitMenu(107876)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320304))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107880), ElleFen.IconSet.SplitMenu(107884)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ContextOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320373))

        ' OptionsList gets StoreCollection, ReferenceInfo and FileList, but no ServerManager call.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.OptionsListConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107888), ElleFen.IconSet.SplitMenu(107892), ElleFen.IconSet.SplitMenu(107896)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.OptionsListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320410))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.OptionsListConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107900), ElleFen.IconSet.SplitMenu(107904)))

        ' BookmarkHelper Booleans are given to eight of DialogLoader's items: ContextOptions,
        ' GroupToken, OutlineDesigner, ActivatorType, PageSet, DeviceDesigner, ConditionSettings
        ' and BuilderInvoker. Each comes before that item's StoreCollection call.
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.GroupTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107908) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.GroupTokenConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107912), ElleFen.IconSet.SplitMenu(107916), ElleFen.IconSet.SplitMenu(107920)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.GroupTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320451))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.GroupTokenConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107924), ElleFen.IconSet.SplitMenu(107928)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.GroupTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320536))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.OutlineDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107932) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.OutlineDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107936), ElleFen.IconSet.SplitMenu(107940), ElleFen.IconSet.SplitMenu(107944)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.OutlineDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320593))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.OutlineDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107948), ElleFen.IconSet.SplitMenu(107952)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.OutlineDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320678))

        ' GroupInvoker, ConfigFactory and ComponentInvoker get neither BookmarkHelper nor
        ' ServerManager. Each receives only StoreCollection, ReferenceInfo and FileList.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.GroupInvokerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107956), ElleFen.IconSet.SplitMenu(107960), ElleFen.IconSet.SplitMenu(107964)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.GroupInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320735))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.GroupInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107968), ElleFen.IconSet.SplitMenu(107972)))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.ActivatorTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(107976) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ActivatorTypeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(107980), ElleFen.IconSet.SplitMenu(107984), ElleFen.IconSet.SplitMenu(107988)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivatorTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320776))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivatorTypeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(107992), ElleFen.IconSet.SplitMenu(107996)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ActivatorTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320855))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.PageSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108000) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PageSetConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108004), ElleFen.IconSet.SplitMenu(108008), ElleFen.IconSet.SplitMenu(108012)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PageSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320906))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PageSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108016), ElleFen.IconSet.SplitMenu(108020)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PageSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320983))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.DeviceDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108024) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DeviceDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108028), ElleFen.IconSet.SplitMenu(108032), ElleFen.IconSet.SplitMenu(108036)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DeviceDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321032))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DeviceDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108040), ElleFen.IconSet.SplitMenu(108044)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DeviceDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321113))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ConfigFactoryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108048), ElleFen.IconSet.SplitMenu(108052), ElleFen.IconSet.SplitMenu(108056)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ConfigFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321166))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ConfigFactoryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108060), ElleFen.IconSet.SplitMenu(108064)))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.ConditionSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108068) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ConditionSettingsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108072), ElleFen.IconSet.SplitMenu(108076), ElleFen.IconSet.SplitMenu(108080)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ConditionSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321207))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ConditionSettingsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108084), ElleFen.IconSet.SplitMenu(108088)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ConditionSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321288))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ComponentInvokerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108092), ElleFen.IconSet.SplitMenu(108096), ElleFen.IconSet.SplitMenu(108100)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ComponentInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321341))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ComponentInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108104), ElleFen.IconSet.SplitMenu(108108)))

        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.BuilderInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108112) <> 0)

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.BuilderInvokerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108116), ElleFen.IconSet.SplitMenu(108120), ElleFen.IconSet.SplitMenu(108124)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.BuilderInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321382))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.BuilderInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108128), ElleFen.IconSet.SplitMenu(108132)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.BuilderInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321443))

        ' ActivatorTable, the item listed between DialogLoader and TreeNodeDictionary, gets only
        ' ReferenceInfo and FileList. Its block is placed after all of DialogLoader's sub-items
        ' have been configured.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivatorTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321472))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivatorTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108136), ElleFen.IconSet.SplitMenu(108140)))

        ' TreeNodeDictionary receives sixteen items through DirectoryTypeConditionTable, using the
        ' same lookup-sized array and the same LineListConditionTable call as DialogLoader.
        Dim itemCollection3 As System.Windows.Forms.ToolStripItemCollection = ElleFen.DirectoryTypeConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me))
        Dim itemArray3 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(108144))
        itemArray3(ElleFen.IconSet.SplitMenu(108148)) = ElleFen.LineTypeConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108152)) = ElleFen.TextFileContextConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108156)) = ElleFen.FunctionSetConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108160)) = ElleFen.GroupCollectionConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108164)) = ElleFen.PaneContextConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108168)) = ElleFen.DomainTableConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108172)) = ElleFen.AddinDesignerConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108176)) = ElleFen.TemplateDictionaryConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108180)) = ElleFen.ConfigInfoConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108184)) = ElleFen.AddinCollectionConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108188)) = ElleFen.TreeNodeHelperConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108192)) = ElleFen.ProjectTableConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108196)) = ElleFen.ToolbarTableConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108200)) = ElleFen.ResourceQueueConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108204)) = ElleFen.ToolbarInvokerConditionTable.SplitMenu(Me)
        itemArray3(ElleFen.IconSet.SplitMenu(108208)) = ElleFen.XmlFileStackConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(itemCollection3, itemArray3)

        ' TreeNodeDictionary's own settings follow its item batch. Its DriveStack value comes from
        ' PcitureSerializerConditionTable rather than from the resource manager.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108212), ElleFen.IconSet.SplitMenu(108216), ElleFen.IconSet.SplitMenu(108220)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321513))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108224), ElleFen.IconSet.SplitMenu(108228)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321548))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.LineTypeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108232), ElleFen.IconSet.SplitMenu(108236), ElleFen.IconSet.SplitMenu(108240)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.LineTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321561))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.LineTypeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108244), ElleFen.IconSet.SplitMenu(108248)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.LineTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321636))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TextFileContextConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108252), ElleFen.IconSet.SplitMenu(108256), ElleFen.IconSet.SplitMenu(108260)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TextFileContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321689))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TextFileContextConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108264), ElleFen.IconSet.SplitMenu(108268)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TextFileContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321770))

        ' FunctionSet, DomainTable, ConfigInfo, ProjectTable and ToolbarInvoker receive only
        ' ReferenceInfo and FileList among TreeNodeDictionary's items.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.FunctionSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321823))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.FunctionSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108272), ElleFen.IconSet.SplitMenu(108276)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.GroupCollectionConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108280), ElleFen.IconSet.SplitMenu(108284), ElleFen.IconSet.SplitMenu(108288)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.GroupCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321862))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.GroupCollectionConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108292), ElleFen.IconSet.SplitMenu(108296)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.GroupCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321937))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PaneContextConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108300), ElleFen.IconSet.SplitMenu(108304), ElleFen.IconSet.SplitMenu(108308)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PaneContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321990))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PaneContextConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108312), ElleFen.IconSet.SplitMenu(108316)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PaneContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322065))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DomainTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322118))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DomainTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108320), ElleFen.IconSet.SplitMenu(108324)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.AddinDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108328), ElleFen.IconSet.SplitMenu(108332), ElleFen.IconSet.SplitMenu(108336)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.AddinDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322157))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.AddinDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108340), ElleFen.IconSet.SplitMenu(108344)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.AddinDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322230))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TemplateDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108348), ElleFen.IconSet.SplitMenu(108352), ElleFen.IconSet.SplitMenu(108356)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TemplateDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322279))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TemplateDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108360), ElleFen.IconSet.SplitMenu(108364)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TemplateDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322352))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ConfigInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322401))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ConfigInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108368), ElleFen.IconSet.SplitMenu(108372)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.AddinCollectionConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108376), ElleFen.IconSet.SplitMenu(108380), ElleFen.IconSet.SplitMenu(108384)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.AddinCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322440))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.AddinCollectionConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108388), ElleFen.IconSet.SplitMenu(108392)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.AddinCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322519))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TreeNodeHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108396), ElleFen.IconSet.SplitMenu(108400), ElleFen.IconSet.SplitMenu(108404)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TreeNodeHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322572))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TreeNodeHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108408), ElleFen.IconSet.SplitMenu(108412)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TreeNodeHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322649))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ProjectTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322700))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ProjectTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108416), ElleFen.IconSet.SplitMenu(108420)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ToolbarTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108424), ElleFen.IconSet.SplitMenu(108428), ElleFen.IconSet.SplitMenu(108432)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ToolbarTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322741))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ToolbarTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108436), ElleFen.IconSet.SplitMenu(108440)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ToolbarTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322820))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ResourceQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108444), ElleFen.IconSet.SplitMenu(108448), ElleFen.IconSet.SplitMenu(108452)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ResourceQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322873))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ResourceQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108456), ElleFen.IconSet.SplitMenu(108460)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ResourceQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322950))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ToolbarInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323001))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ToolbarInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108464), ElleFen.IconSet.SplitMenu(108468)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.XmlFileStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108472), ElleFen.IconSet.SplitMenu(108476), ElleFen.IconSet.SplitMenu(108480)))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.XmlFileStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323042))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.XmlFileStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108484), ElleFen.IconSet.SplitMenu(108488)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.XmlFileStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323091))

        ' DeviceInfo repeats ClientSet's setup. It gets FormSettings with a Deployment value, then
        ' a batch of eleven items through ProjectContextConditionTable and LineListConditionTable.
        ' It then gets BuilderSerializer with the same NodeService key as ClientSet,
        ' AssistantProvider, and a Size.
        ElleFen.FormSettingsConditionTable.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me),
        ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(108492)))

        Dim itemCollection4 As System.Windows.Forms.ToolStripItemCollection = ElleFen.ProjectContextConditionTable.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me))
        Dim itemArray4 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(108496))
        itemArray4(ElleFen.IconSet.SplitMenu(108500)) = ElleFen.FileEditorConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108504)) = ElleFen.PathInvokerConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108508)) = ElleFen.ToolbarSetConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108512)) = ElleFen.TemplateInfoConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108516)) = ElleFen.SymbolListConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108520)) = ElleFen.FormContextConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108524)) = ElleFen.DialogFactoryConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108528)) = ElleFen.SelectionStreamConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108532)) = ElleFen.SolutionStackConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108536)) = ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me)
        itemArray4(ElleFen.IconSet.SplitMenu(108540)) = ElleFen.TemplateOptionsConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(itemCollection4, itemArray4)

        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319549))

        ElleFen.AssistantProviderConditionTable.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108544))

        ElleFen.FileConverter.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108548), ElleFen.IconSet.SplitMenu(108552)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.FileEditorConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108556), ElleFen.IconSet.SplitMenu(108560), ElleFen.IconSet.SplitMenu(108564)))

        ' FileEditor and PathInvoker are the DeviceInfo items whose DriveStack value is read from
        ' the resource manager.
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.FileEditorConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(323106))))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.FileEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323169))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.FileEditorConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108568), ElleFen.IconSet.SplitMenu(108572)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.FileEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323220))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PathInvokerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108576), ElleFen.IconSet.SplitMenu(108580), ElleFen.IconSet.SplitMenu(108584)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.PathInvokerConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(323259))))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PathInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323322))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PathInvokerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108588), ElleFen.IconSet.SplitMenu(108592)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PathInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323373))

        ' ToolbarSet, FormContext and SolutionStack receive only ReferenceInfo and FileList among
        ' DeviceInfo's items.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ToolbarSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323412))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ToolbarSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108596), ElleFen.IconSet.SplitMenu(108600)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TemplateInfoConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108604), ElleFen.IconSet.SplitMenu(108608), ElleFen.IconSet.SplitMenu(108612)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.TemplateInfoConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TemplateInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323451))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TemplateInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108616), ElleFen.IconSet.SplitMenu(108620)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TemplateInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323514))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.SymbolListConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108624), ElleFen.IconSet.SplitMenu(108628), ElleFen.IconSet.SplitMenu(108632)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.SymbolListConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SymbolListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323579))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SymbolListConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108636), ElleFen.IconSet.SplitMenu(108640)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.SymbolListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323640))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.FormContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323703))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.FormContextConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108644), ElleFen.IconSet.SplitMenu(108648)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DialogFactoryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108652), ElleFen.IconSet.SplitMenu(108656), ElleFen.IconSet.SplitMenu(108660)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.DialogFactoryConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DialogFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323744))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DialogFactoryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108664), ElleFen.IconSet.SplitMenu(108668)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DialogFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323797))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.SelectionStreamConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108672), ElleFen.IconSet.SplitMenu(108676), ElleFen.IconSet.SplitMenu(108680)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.SelectionStreamConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SelectionStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323852))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SelectionStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108684), ElleFen.IconSet.SplitMenu(108688)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.SelectionStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323915))

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SolutionStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323980))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SolutionStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108692), ElleFen.IconSet.SplitMenu(108696)))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108700), ElleFen.IconSet.SplitMenu(108704), ElleFen.IconSet.SplitMenu(108708)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324021))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108712), ElleFen.IconSet.SplitMenu(108716)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TreeNodeFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324066))

        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TemplateOptionsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108720), ElleFen.IconSet.SplitMenu(108724), ElleFen.IconSet.SplitMenu(108728)))

        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.TemplateOptionsConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())

        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TemplateOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324107))

        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TemplateOptionsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108732), ElleFen.IconSet.SplitMenu(108736)))

        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TemplateOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324152))

        ' The BookmarkType component, which ControlScope linked to eight components earlier, gets
        ' its own four settings only here. Those earlier links passed it to ControlScope before
        ' these values were applied.
        ElleFen.XmlFileStream.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108740))

        ElleFen.FileStack.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108744))

        ElleFen.AssistantSet.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108748) <> 0)

        ElleFen.FunctionSite.SplitMenu(ElleFen.BookmarkTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108752))

        ' Form-level settings begin here. ActivitySet.ClearContext pairs the form with the
        ' ViewManager component, one of the children placed under ConditionSerializer.
        ElleFen.ActivitySet.ClearContext(Me, ElleFen.ViewManagerConditionTable.SplitMenu(Me))

        ' A SizeF is built from two IconSet.ebf lookups, width first and height second, and
        ' applied to the form through Pciture.SplitMenu.
        ElleFen.Pciture.SplitMenu(Me, New System.Drawing.SizeF(ElleFen.IconSet.ebf(108756), ElleFen.IconSet.ebf(108760)))

        ElleFen.PluginContext.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108764))

        ' ServerAttribute receives an OptionsDesigner value built from three lookups, and
        ' EditorSet receives a Size whose width and height come from two lookups in that order.
        ElleFen.ServerAttribute.SplitMenu(Me, ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(108768), ElleFen.IconSet.SplitMenu(108772), ElleFen.IconSet.SplitMenu(108776)))

        ElleFen.EditorSet.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108780), ElleFen.IconSet.SplitMenu(108784)))

        ' Seven top-level components are placed on the form. For the form, the container value
        ' comes from ImageService.ClearContext(Me) rather than ImageService.SplitMenu. The order
        ' is CommandDesigner, ConditionHelper, Group, ActivatorAttribute, PartitionQueue,
        ' ConditionSerializer, ActionOptions. In Windows Forms, the order in which controls enter
        ' a collection sets their z-order, which decides docking precedence if these components
        ' dock.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.CommandDesignerConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.ConditionHelperConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.GroupConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.ActivatorAttributeConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.PartitionQueueConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.ConditionSerializerConditionTable.SplitMenu(Me))

        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me),
        ElleFen.ActionOptionsConditionTable.SplitMenu(Me))

        ' PathLayout and FunctionCollection set two form-level Booleans, then
        ' StreamListConditionTable gives the form a Size built from two lookups.
        ElleFen.PathLayout.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108788) <> 0)

        ElleFen.FunctionCollection.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108792) <> 0)

        ElleFen.StreamListConditionTable.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(108796), ElleFen.IconSet.SplitMenu(108800)))

        ' BuilderSerializer.ClearContext is the form's version of the BuilderSerializer.SplitMenu
        ' call that every component received, again fed by a NodeService lookup.
        ElleFen.BuilderSerializer.ClearContext(Me, ElleFen.NodeService.SplitMenu(324193))

        ' GroupService and OptionsSerializer set Booleans on the form. MethodStack.ClearContext,
        ' NodeResolver and BuilderContext then apply one more number, NodeService value and
        ' number.
        ElleFen.GroupService.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108804) <> 0)

        ElleFen.OptionsSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108808) <> 0)

        ElleFen.MethodStack.ClearContext(Me, ElleFen.IconSet.SplitMenu(108812))

        ElleFen.NodeResolver.SplitMenu(Me, ElleFen.NodeService.SplitMenu(324226))

        ElleFen.BuilderContextConditionTable.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108816))

        ' The closing calls begin here. They match the opening StreamStack.ClearContext list one
        ' for one and in the same order, and each passes a Boolean from its own lookup.
        ElleFen.DatabaseScope.ClearContext(ElleFen.ActionOptionsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108820) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.MethodInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108824) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.DockingPaneStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108828) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.SymbolProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108832) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.MethodSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108836) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.AddinSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108840) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108844) <> 0)

        ' ConditionSerializer receives one extra closing call, OutlineSettings.ClearContext, that
        ' no other container gets. It comes directly after that container's DatabaseScope call.
        ElleFen.OutlineSettings.ClearContext(ElleFen.ConditionSerializerConditionTable.SplitMenu(Me))

        ' This is PartitionQueue's closing step, matching the FunctionLayoutConditionTable opening
        ' step it received at the top instead of StreamStack.ClearContext.
        ElleFen.FileTableConditionTable.SplitMenu(ElleFen.PartitionQueueConditionTable.SplitMenu(Me))

        ElleFen.DatabaseScope.ClearContext(ElleFen.ClientSetConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108848) <> 0)

        ElleFen.DatabaseScope.ClearContext(ElleFen.DeviceInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(108852) <> 0)

        ' The last statement applies DatabaseScope.SplitMenu to the form, matching
        ' StreamStack.SplitMenu(Me) among the opening calls. New form or component settings belong
        ' above it, so that all configuration stays between the form's opening and closing calls.
        ElleFen.DatabaseScope.SplitMenu(Me, ElleFen.IconSet.SplitMenu(108856) <> 0)
    End Sub

End Class
End Namespace
