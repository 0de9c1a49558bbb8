Imports FirebirdSql.Data.FirebirdClient
Imports System.Net.Mail
Imports System.Math
Imports FastReport
Imports FastReport.Design
Imports FastReport.Data
Imports System.Security.Cryptography
Imports FastReport.Expressions
Namespace TorvoRio
Partial Public Class KASA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KASA_ANA is a Form, and this part holds its layout routine. SplitMenu builds the whole
    ''' window in one pass, top to bottom. It makes objects, configures each control in its own
    ''' block, attaches child controls to their containers and applies form-wide settings last.
    ''' Later lines read objects that earlier lines stored, so the order of the blocks is part of
    ''' how the method works. DebuggerStepThrough makes the debugger step over this method as one
    ''' unit instead of stepping into it line by line.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        ' nextVersion is stored first because the ImageFactory, ProcessTree and BookmarkLoader
        ' lines in the next group pass it on. Moving this line below any of them would hand those
        ' calls whatever the field held before.
        nextVersion = ElleFen.ControlSet.SplitMenu()
        ' resources is read by every PathCollection.SplitMenu call further down, so it must be
        ' created before the first of them in the PartitionContext block.
        Dim resources As System.ComponentModel.ComponentResourceManager = ElleFen.TextFileCollection.SplitMenu(ElleFen.StoreInfo.SplitMenu(ElleFen.WindowServicePartitionSettings.SplitMenu()))
        ' Ten cell styles are made up front and each is used in one place only. Styles 1 to 5 are
        ' passed to the PartitionTree grid, each through a different call. Styles 6 to 10 go to
        ' the QueueStack, Database, ConnectionToken, ContextInfo and FileInvoker columns. Every
        ' style gets all of its settings before the call that passes it on, and that call is its
        ' last use.
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()

        ' This group stores newly obtained objects on the form by passing Me with a value from a
        ' factory or a constructor. The whole group runs before the first layout line below.
        ElleFen.DockingPaneLayoutConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ElleFen.OutlineSetConditionTable.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ElleFen.PageTokenConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ' ContextManager is built with New on each of its three lines, so no two of those lines
        ' share one instance.
        ElleFen.MenuLoaderConditionTable.SplitMenu(Me, New ElleFen.ContextManager())

        ElleFen.DirectoryLoaderConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.DeviceScopeConditionTable.SplitMenu(Me, New ElleFen.ContextManager())
        ElleFen.PartitionSiteConditionTable.SplitMenu(Me, ElleFen.BookmarkAttribute.SplitMenu())
        ElleFen.BitmapTableConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ResourceTokenConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.BookmarkInfoConditionTable.SplitMenu(Me, New ElleFen.ContextManager())
        ElleFen.ResourceOptionsConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.GroupLoaderConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.DeploymentQueueConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.TreeNodeTokenConditionTable.SplitMenu(Me, ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        ElleFen.NodeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.MenuStreamConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.MenuSerializerConditionTable.SplitMenu(Me, ElleFen.FileDictionary.SplitMenu())
        ElleFen.ProcessDictionaryConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.OutlineListConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.QueueDictionaryConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.PageCollectionConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.PaneTypeConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.BitmapLayoutConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.SolutionInfoConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.MethodSetConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.DockingPaneOptionsConditionTable.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ToolbarTokenConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.FunctionListConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.BuilderConverterConditionTable.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ToolbarTypeConditionTable.SplitMenu(Me, ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        ElleFen.ConfigQueueConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.TextFileDesignerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())


        ElleFen.BuilderSetConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.BitmapTypeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.PcitureConverterConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.FunctionSettingsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.DomainConverterConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.PartitionLoaderConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.WindowDictionaryConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.SymbolSetConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.PageTableConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.FormEditorConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.BitmapSetConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.ControlSerializerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.StoreAttributeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.NodeContextConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.DirectoryResolverConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.FormLoaderConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.DriveSettingsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.IconTypeConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.BuilderSiteConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.OptionsStackConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.DirectoryDictionaryConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.TextFileAttributeConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.MemoryInfoConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.ActionConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.ActivatorEventArgsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.RegistryDesignerConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())

        ElleFen.MenuAttributeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.BookmarkCollectionConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.OptionsStreamConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.ClientConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.TextFileConverterConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.AddinLayoutConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.MemoryEventArgsConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.DeploymentDesignerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.BookmarkTreeConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.ClientInfoConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.IconConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.VectorConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.NodeEditorConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())

        ElleFen.AssistantDesignerConditionTable.SplitMenu(Me, ElleFen.ImageFactoryConditionTable.SplitMenu(nextVersion))
        ElleFen.PathDesignerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.PartitionDesignerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.DialogConverterConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.OutlineManagerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.MemoryStreamConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.ProcessStreamConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.FunctionInfoConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.ResourceContextConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.DatabaseInvokerConditionTable.SplitMenu(Me, ElleFen.DialogStackConditionTable.SplitMenu())
        ElleFen.WindowManagerConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.ViewTypeConditionTable.SplitMenu(Me, ElleFen.AssemblyResolverConditionTable.SplitMenu())
        ElleFen.PluginCollectionConditionTable.SplitMenu(Me, ElleFen.ProcessTreeConditionTable.SplitMenu(nextVersion))

        ElleFen.PartitionListConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.XmlFileCollectionConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.XmlFileFactoryConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())

        ElleFen.DockingPaneTreeConditionTable.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.IconLoaderConditionTable.SplitMenu(Me, ElleFen.BookmarkLoader.SplitMenu(nextVersion))
        ElleFen.PartitionEditorConditionTable.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ' This group of calls on ViewAttribute, TextFileInfo, PartitionTree, IconList,
        ' ToolboxDictionary and TemplateSite is matched near the end by calls on the same six
        ' objects, in the same order. A container added to or removed from one group must also be
        ' added to or removed from the other.
        ElleFen.StreamStack.ClearContext(ElleFen.ViewAttributeConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.TextFileInfoConditionTable.SplitMenu(Me))
        ElleFen.FunctionLayoutConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me))

        ElleFen.StreamStack.ClearContext(ElleFen.IconListConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.TemplateSiteConditionTable.SplitMenu(Me))

        ' This call on Me is matched by the DatabaseScope.SplitMenu(Me, ...) line that closes the
        ' method, and it wraps every form-level line in between.
        ElleFen.StreamStack.SplitMenu(Me)
        ' The ViewAttribute block is configured before the eleven controls it is given below, and
        ' its DockStyle, location and size are set here as well.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148500), ElleFen.IconSet.SplitMenu(148504), ElleFen.IconSet.SplitMenu(148508)))
        ' A VB conversion from an Integer to an enum such as ImageLayout does not check that the
        ' number is a defined member. An undefined value passes through here and can only fail
        ' where it is used.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148512), System.Windows.Forms.ImageLayout))
        ' These eleven calls give ViewAttribute its controls: PcitureTable, PartitionContext,
        ' DeviceHelper, ConfigType, DeploymentType, QueueEventArgs, DockingPaneToken, DialogSite,
        ' LineEventArgs, MemoryStack and ToolbarFactory. Each is set up in its own block below, in
        ' the same order. A control added here needs its own block, and one removed here leaves
        ' its block with no container.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.PcitureTableConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.PartitionContextConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.DeviceHelperConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.ConfigTypeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.DeploymentTypeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.QueueEventArgsConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.DialogSiteConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.LineEventArgsConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.MemoryStackConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me)), ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me))
        ' The stored number becomes a DockStyle without a range check. Only the defined members,
        ' from None to Fill, give a meaningful docking mode.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148516), System.Windows.Forms.DockStyle))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148520), ElleFen.IconSet.SplitMenu(148524)))
        ' BuilderSerializer takes a NodeService value for almost every control and form in this
        ' method. Most controls get a distinct value, but the three strips TextFileInfo, IconList
        ' and ToolboxDictionary share one.
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314388))
        ElleFen.FileConverter.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148528), ElleFen.IconSet.SplitMenu(148532)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148536))
        ' The PcitureTable block sets three-part values through OptionsDesigner, a FlatStyle, a
        ' font built from several parts, and then its position, size and flags.
        ElleFen.ActionSettings.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148540), ElleFen.IconSet.SplitMenu(148544), ElleFen.IconSet.SplitMenu(148548)))
        ElleFen.CommandConverter.ClearContext(ElleFen.PcitureTableConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148552), System.Windows.Forms.FlatStyle))
        ' The last argument is converted with CType to Byte. With integer overflow checks on,
        ' which is the VB default, a stored value outside 0 to 255 throws an OverflowException
        ' here instead of being cut down.
        ElleFen.MethodHelper.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(148556), CType(ElleFen.IconSet.SplitMenu(148560), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(148564), System.Drawing.GraphicsUnit), CType(ElleFen.IconSet.SplitMenu(148568), Byte)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148572), ElleFen.IconSet.SplitMenu(148576), ElleFen.IconSet.SplitMenu(148580)))
        ' Comparing with zero turns the stored number into a Boolean. Any nonzero value gives True
        ' and only zero gives False, so these flags cannot carry a third state.
        ElleFen.TextFileQueue.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148584) <> 0)
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148588) <> 0)
        ElleFen.PageContext.ClearContext(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148592) <> 0)
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148596), ElleFen.IconSet.SplitMenu(148600)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(355893))
        ElleFen.FileConverter.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148604), ElleFen.IconSet.SplitMenu(148608)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148612))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.PcitureTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148616) <> 0)
        ' PartitionContext, ConfigType, DialogSite, MemoryStack and ToolbarFactory all run this
        ' same fifteen-call sequence, from DirectoryTree through FunctionManager. Only the stored
        ' numbers and NodeService values differ, so a change to one of these blocks usually
        ' belongs in all five.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148620), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148624), System.Windows.Forms.DockStyle))
        ' PaneOptions.SplitMenu returns an object taken from the control. ConfigList,
        ' OutlineSerializer and RegistryType configure that object, not the control itself.
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(148628))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148632), ElleFen.IconSet.SplitMenu(148636), ElleFen.IconSet.SplitMenu(148640)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148644), ElleFen.IconSet.SplitMenu(148648), ElleFen.IconSet.SplitMenu(148652)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148656), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318195))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148660), ElleFen.IconSet.SplitMenu(148664)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318230))
        ElleFen.FileConverter.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148668), ElleFen.IconSet.SplitMenu(148672)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148676))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148680) <> 0)
        ' ControlScope pairs the shared AssemblyStack object with this control and a NodeService
        ' value. The same AssemblyStack is paired with each of the button-like blocks, and its own
        ' settings are applied only after all pairings.
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(355930))
        ElleFen.FunctionManager.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148684) <> 0)
        ' DeviceHelper, DeploymentType and LineEventArgs share this sequence: TreeNodeSettings,
        ' several AddPage assignments, docking, AssemblyQueue, position, DirectCast to
        ' AspectConverter, Orientation, size and ResolveMenu. The three blocks are kept parallel.
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(148688))
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).Caption = ""
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148692), System.Windows.Forms.DockStyle))
        ' All three blocks that use AssemblyQueue pass the same NodeService value to Deployment.
        ' Only the LoadImages number differs between them.
        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.LoadImages(148696)))
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148700), ElleFen.IconSet.SplitMenu(148704)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318344))
        ' DirectCast succeeds only if the object returned really is an AspectConverter or derives
        ' from it. Otherwise it throws an InvalidCastException at once, with no conversion
        ' attempted.
        DirectCast(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(148708) <> 0
        ' The number is converted to Orientation, whose defined members are Horizontal and
        ' Vertical. Any other value passes through unchecked.
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).AddPage = CType(ElleFen.IconSet.SplitMenu(148712), System.Windows.Forms.Orientation)
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()
        ElleFen.FileConverter.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148716), ElleFen.IconSet.SplitMenu(148720)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148724))
        ' ResourceStream receives the same NodeService value that BuilderSerializer got a few
        ' lines up. The DeploymentType and LineEventArgs blocks keep their own pairs equal in the
        ' same way, so change both of a pair together.
        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.DeviceHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318344))
        ElleFen.DeviceHelperConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(148728) <> 0
        ElleFen.DirectoryTree.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148732), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148736), System.Windows.Forms.DockStyle))
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(148740))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148744), ElleFen.IconSet.SplitMenu(148748), ElleFen.IconSet.SplitMenu(148752)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148756), ElleFen.IconSet.SplitMenu(148760), ElleFen.IconSet.SplitMenu(148764)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148768), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318367))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148772), ElleFen.IconSet.SplitMenu(148776)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318414))
        ElleFen.FileConverter.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148780), ElleFen.IconSet.SplitMenu(148784)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148788))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148792) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356019))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148796) <> 0)
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())

        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(148800))
        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).Caption = ""
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148804), System.Windows.Forms.DockStyle))
        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.LoadImages(148808)))

        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148812), ElleFen.IconSet.SplitMenu(148816)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318574))
        DirectCast(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(148820) <> 0
        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).AddPage = CType(ElleFen.IconSet.SplitMenu(148824), System.Windows.Forms.Orientation)
        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()
        ElleFen.FileConverter.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148828), ElleFen.IconSet.SplitMenu(148832)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148836))
        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.DeploymentTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318574))
        ElleFen.DeploymentTypeConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(148840) <> 0
        ' AnchorStyles is a flags enum, so this single stored number can combine several sides by
        ' bitwise OR. A zero value anchors to no side.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148844), System.Windows.Forms.AnchorStyles))
        ElleFen.VectorContext.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148848), ElleFen.IconSet.SplitMenu(148852), ElleFen.IconSet.SplitMenu(148856)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(148860)))
        ElleFen.DriveDictionary.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148864), ElleFen.IconSet.SplitMenu(148868), ElleFen.IconSet.SplitMenu(148872)))
        ElleFen.ConnectionManager.ClearContext(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148876) <> 0)
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148880), ElleFen.IconSet.SplitMenu(148884)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318034))
        ElleFen.FileConverter.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148888), ElleFen.IconSet.SplitMenu(148892)))
        ElleFen.DeviceService.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148896))
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356142))
        ' DockingPaneToken is a shorter block. Its MethodHelper value comes from ActionManager
        ' with an extra FontStyle argument, instead of from the Deployment call used elsewhere,
        ' and it has no PartitionScope line.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148900), System.Windows.Forms.DockStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), ElleFen.ActionManager.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(148904), CType(ElleFen.IconSet.SplitMenu(148908), System.Drawing.FontStyle)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), ElleFen.EditorTable.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148912), ElleFen.IconSet.SplitMenu(148916)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313656))
        ElleFen.FileConverter.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148920), ElleFen.IconSet.SplitMenu(148924)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148928))
        ' The number becomes a System.Drawing.ContentAlignment, whose members are single bit
        ' values. A number that is not one of the nine defined members keeps no defined alignment.
        ElleFen.ContextCollection.SplitMenu(ElleFen.DockingPaneTokenConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148932), System.Drawing.ContentAlignment))
        ElleFen.DirectoryTree.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148936), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148940), System.Windows.Forms.DockStyle))
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(148944))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148948), ElleFen.IconSet.SplitMenu(148952), ElleFen.IconSet.SplitMenu(148956)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(148960), ElleFen.IconSet.SplitMenu(148964), ElleFen.IconSet.SplitMenu(148968)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(148972), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318597))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(148976), ElleFen.IconSet.SplitMenu(148980)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318630))
        ElleFen.FileConverter.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(148984), ElleFen.IconSet.SplitMenu(148988)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148992))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(148996) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356296))
        ElleFen.FunctionManager.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149000) <> 0)
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(149004))
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).Caption = ""
        ElleFen.ConnectionToken.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149008), System.Windows.Forms.DockStyle))
        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.LoadImages(149012)))
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion

        ElleFen.MenuItemCollection.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149016), ElleFen.IconSet.SplitMenu(149020)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))
        DirectCast(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(149024) <> 0
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).AddPage = CType(ElleFen.IconSet.SplitMenu(149028), System.Windows.Forms.Orientation)
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()
        ElleFen.FileConverter.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149032), ElleFen.IconSet.SplitMenu(149036)))
        ElleFen.DeviceService.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149040))
        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.LineEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))
        ElleFen.LineEventArgsConditionTable.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(149044) <> 0
        ElleFen.DirectoryTree.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149048), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149052), System.Windows.Forms.DockStyle))
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(149056))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149060), ElleFen.IconSet.SplitMenu(149064), ElleFen.IconSet.SplitMenu(149068)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149072), ElleFen.IconSet.SplitMenu(149076), ElleFen.IconSet.SplitMenu(149080)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149084), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318787))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149088), ElleFen.IconSet.SplitMenu(149092)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318816))
        ElleFen.FileConverter.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149096), ElleFen.IconSet.SplitMenu(149100)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149104))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149108) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318833))
        ElleFen.FunctionManager.SplitMenu(ElleFen.MemoryStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149112) <> 0)
        ElleFen.DirectoryTree.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149116), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149120), System.Windows.Forms.DockStyle))
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(149124))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149128), ElleFen.IconSet.SplitMenu(149132), ElleFen.IconSet.SplitMenu(149136)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149140), ElleFen.IconSet.SplitMenu(149144), ElleFen.IconSet.SplitMenu(149148)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149152), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(356401))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149156), ElleFen.IconSet.SplitMenu(149160)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356436))
        ElleFen.FileConverter.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149164), ElleFen.IconSet.SplitMenu(149168)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149172))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149176) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356459))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ToolbarFactoryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149180) <> 0)
        ' Store is configured here with only a ReferenceInfo value and a size, and it is then
        ' placed as one of the three entries of the first item array below.
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StoreConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(343667))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StoreConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149184), ElleFen.IconSet.SplitMenu(149188)))
        ' TextFileInfo owns the first item collection. Its font value comes from Deployment with
        ' the shared NodeService value used by the other strips and labels.
        ElleFen.FormSettingsConditionTable.SplitMenu(ElleFen.TextFileInfoConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149192)))
        ' menuItems1 is the item collection read from TextFileInfo. The items are written into a
        ' separate array first and added in a single call.
        Dim menuItems1 As System.Windows.Forms.ToolStripItemCollection = ElleFen.ProjectContextConditionTable.SplitMenu(ElleFen.TextFileInfoConditionTable.SplitMenu(Me))
        ' The array length comes from a stored number. Each index written below must be less than
        ' that length, or the assignment throws an IndexOutOfRangeException.
        Dim menuItemArray1 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(149196))
        ' Slots are filled by looked-up indexes, not by position. Two lines with the same index
        ' would leave one item out, and any slot never written stays Nothing.
        menuItemArray1(ElleFen.IconSet.SplitMenu(149200)) = ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me)
        menuItemArray1(ElleFen.IconSet.SplitMenu(149204)) = ElleFen.StoreConditionTable.SplitMenu(Me)
        menuItemArray1(ElleFen.IconSet.SplitMenu(149208)) = ElleFen.DomainEventArgsConditionTable.SplitMenu(Me)
        ' This call reads the whole array, so every slot must be written above it. An item
        ' assigned after this line is not part of what is passed.
        ElleFen.LineListConditionTable.SplitMenu(menuItems1, menuItemArray1)
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TextFileInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319549))
        ElleFen.AssistantProviderConditionTable.SplitMenu(ElleFen.TextFileInfoConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149212), System.Windows.Forms.ToolStripRenderMode))
        ElleFen.FileConverter.SplitMenu(ElleFen.TextFileInfoConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149216), ElleFen.IconSet.SplitMenu(149220)))
        ' Most items get this five-call pattern: StoreCollection, DriveStack, ReferenceInfo,
        ' FileList and ServerManager. Some items, such as Store, MenuList, PathSite, NodeStream
        ' and SelectionProvider, get only ReferenceInfo and FileList.
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149224), ElleFen.IconSet.SplitMenu(149228), ElleFen.IconSet.SplitMenu(149232)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(356516))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356577))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149236), ElleFen.IconSet.SplitMenu(149240)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TreeNodeProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356626))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DomainEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149244), ElleFen.IconSet.SplitMenu(149248), ElleFen.IconSet.SplitMenu(149252)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.DomainEventArgsConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(356653))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DomainEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356704))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DomainEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149256), ElleFen.IconSet.SplitMenu(149260)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DomainEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356743))
        ' The PartitionTree block configures the sales grid. It sets two flags, style 1, anchoring
        ' and border, then styles 2 to 5, the nine columns, header modes and selection mode.
        ElleFen.ComponentOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149264) <> 0)
        ElleFen.FormHelperConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149268) <> 0)
        ' Style 1 gets only two settings before it is passed to the grid on the CommandFactory
        ' line.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle1, ElleFen.StoreInvokerConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle1, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149272)))
        ElleFen.CommandFactoryConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle1)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149276), System.Windows.Forms.AnchorStyles))
        ElleFen.ConditionStreamConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149280), System.Windows.Forms.BorderStyle))
        ' The number becomes a DataGridViewContentAlignment. NotSet and the nine position members
        ' are the defined values, and any other number passes through unchecked.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle2, CType(ElleFen.IconSet.SplitMenu(149284), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle2, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149288)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.StubCollectionConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle2, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ' For a DataGridViewTriState, NotSet leaves the setting to be taken from a parent style
        ' rather than fixed here.
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle2, CType(ElleFen.IconSet.SplitMenu(149292), System.Windows.Forms.DataGridViewTriState))

        ' Style 2 is complete at this point and is handed to the grid. Styles 2 and 4 use the same
        ' calls with different stored numbers.
        ElleFen.ActivatorSetConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle2)
        ElleFen.TemplateServiceConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149296))
        ElleFen.MenuItemResolverConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149300), System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode))
        ' gridColumns is the grid's column collection. The nine columns are written into
        ' gridColumnArray and then added in one call, in index order.
        Dim gridColumns As System.Windows.Forms.DataGridViewColumnCollection = ElleFen.OutlineOptions.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me))
        ' The length comes from a stored number. It must cover every index written below, or the
        ' assignments throw an IndexOutOfRangeException.
        Dim gridColumnArray As System.Windows.Forms.DataGridViewColumn() = ElleFen.ProcessInfoPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(149304))
        ' Column order in the grid follows these looked-up indexes, not the order of the lines.
        gridColumnArray(ElleFen.IconSet.SplitMenu(149308)) = ElleFen.PcitureEditorConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149312)) = ElleFen.QueueStackConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149316)) = ElleFen.StreamSettingsConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149320)) = ElleFen.SymbolTypeConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149324)) = ElleFen.ServerServiceConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149328)) = ElleFen.DatabaseConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149332)) = ElleFen.ConnectionTokenConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149336)) = ElleFen.ContextInfoConditionTable.SplitMenu(Me)
        gridColumnArray(ElleFen.IconSet.SplitMenu(149340)) = ElleFen.FileInvokerConditionTable.SplitMenu(Me)
        ' The nine columns join the grid here, before any of their own properties are set further
        ' down.
        ElleFen.StoreTokenConditionTable.SplitMenu(gridColumns, gridColumnArray)
        ' Style 3 differs from styles 2 and 4 in its DeploymentTable and ControlEditor values. It
        ' is passed to the grid on the MenuDictionary line.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle3, CType(ElleFen.IconSet.SplitMenu(149344), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.DeploymentTableConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle3, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149348)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.ControlEditorConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle3, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle3, CType(ElleFen.IconSet.SplitMenu(149352), System.Windows.Forms.DataGridViewTriState))

        ElleFen.MenuDictionaryConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle3)
        ElleFen.SymbolConverterConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149356) <> 0)
        ElleFen.PackageConverterConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.LineStack.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149360), ElleFen.IconSet.SplitMenu(149364)))
        ElleFen.AspectScopeConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149368) <> 0)
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356760))
        ElleFen.DomainSerializerConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149372) <> 0)
        ' Style 4 is configured in the same way as style 2 and is passed on the ControlConverter
        ' line.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle4, CType(ElleFen.IconSet.SplitMenu(149376), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle4, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149380)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.StubCollectionConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle4, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle4, CType(ElleFen.IconSet.SplitMenu(149384), System.Windows.Forms.DataGridViewTriState))
        ElleFen.ControlConverterConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle4)
        ElleFen.EmulatorTypeConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149388))
        ' The number becomes a DataGridViewRowHeadersWidthSizeMode without a range check.
        ElleFen.QueueInvokerConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149392), System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode))
        ' Style 5 gets only two settings before the ProcessHelper line passes it to the grid.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle5, ElleFen.EditorTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle5, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149396)))
        ElleFen.ProcessHelperConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), DataGridViewCellStyle5)
        ' VectorSerializer returns an object from the grid, and ConditionSite and NetworkEventArgs
        ' configure that object rather than the grid itself.
        ElleFen.ConditionSite.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(149400))
        ElleFen.NetworkEventArgs.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(149404), System.Windows.Forms.DataGridViewTriState))
        ' The grid already holds its nine columns here. DataGridView rejects the FullColumnSelect
        ' and ColumnHeaderSelect modes while any column sorts automatically, so a change to this
        ' number must agree with the columns' sort settings.
        ElleFen.PackageServiceConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149408), System.Windows.Forms.DataGridViewSelectionMode))
        ElleFen.FileConverter.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149412), ElleFen.IconSet.SplitMenu(149416)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149420))
        ' Each column block sets DomainAttribute, XmlFileEventArgs and AssemblyOptions.
        ' PcitureEditor gets NodeFactory instead of the ProcessSettings and ActivatorDesigner
        ' values that the other eight columns receive.
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.PcitureEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(62285))

        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.PcitureEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318905))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.PcitureEditorConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149424) <> 0)
        ElleFen.NodeFactory.SplitMenu(ElleFen.PcitureEditorConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149428) <> 0)
        ' Style 6 takes a DockingPaneLoader value from
        ' FormCollectionPartitionSettings.nextVersion, not from NodeService, and it is the only
        ' column style built that way.
        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.NodeService.SplitMenu(145104))
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.FormCollectionPartitionSettings.nextVersion)
        ' QueueStack is the first column with a style. PcitureEditor, StreamSettings, SymbolType
        ' and ServerService get none.
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), DataGridViewCellStyle6)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(68591))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149432))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318938))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149436) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.QueueStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149440))
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.StreamSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79224))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.StreamSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149444))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.StreamSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356777))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.StreamSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149448) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.StreamSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149452))
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.SymbolTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79241))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.SymbolTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149456))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.SymbolTypeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356798))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.SymbolTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149460) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.SymbolTypeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149464))
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ServerServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79262))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.ServerServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149468))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ServerServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318995))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ServerServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149472) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.ServerServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149476))
        ' Styles 7 and 8 get the same DockingPaneLoader value, so the Database and ConnectionToken
        ' columns match in that respect.
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.NodeService.SplitMenu(50156))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), DataGridViewCellStyle7)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(79709))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149480))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319029))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149484) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.DatabaseConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149488))
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.NodeService.SplitMenu(50156))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), DataGridViewCellStyle8)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(84610))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149492))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(335361))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149496) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.ConnectionTokenConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149500))
        ' Styles 9 and 10 share their RegistryEventArgs value but differ in alignment and
        ' DockingPaneLoader value.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle9, CType(ElleFen.IconSet.SplitMenu(149504), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle9, ElleFen.NodeService.SplitMenu(356823))
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle9, ElleFen.NodeService.SplitMenu(8740))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), DataGridViewCellStyle9)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319047))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149508))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356828))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149512) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.ContextInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149516))
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle10, CType(ElleFen.IconSet.SplitMenu(149520), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.RegistryEventArgsConditionTable.SplitMenu(DataGridViewCellStyle10, ElleFen.NodeService.SplitMenu(356823))
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle10, ElleFen.NodeService.SplitMenu(356843))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), DataGridViewCellStyle10)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319073))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149524))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356850))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149528) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.FileInvokerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149532))
        ' DiskProvider, Device and ToolbarResolver share this ten-call sequence, which ends with
        ' PartitionScope and ContextCollection. They are later given to TemplateSite in the
        ' reverse order: ToolbarResolver, Device, then DiskProvider.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149536), System.Windows.Forms.DockStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149540)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149544), ElleFen.IconSet.SplitMenu(149548), ElleFen.IconSet.SplitMenu(149552)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149556), ElleFen.IconSet.SplitMenu(149560)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356865))
        ElleFen.FileConverter.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149564), ElleFen.IconSet.SplitMenu(149568)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149572))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356896))
        ElleFen.ContextCollection.SplitMenu(ElleFen.DiskProviderConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149576), System.Drawing.ContentAlignment))
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149580), System.Windows.Forms.DockStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149584)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149588), ElleFen.IconSet.SplitMenu(149592), ElleFen.IconSet.SplitMenu(149596)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149600), ElleFen.IconSet.SplitMenu(149604)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356925))
        ElleFen.FileConverter.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149608), ElleFen.IconSet.SplitMenu(149612)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149616))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(356954))
        ElleFen.ContextCollection.SplitMenu(ElleFen.DeviceConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149620), System.Drawing.ContentAlignment))
        ElleFen.ClientSerializer.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149624), System.Windows.Forms.DockStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149628)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149632), ElleFen.IconSet.SplitMenu(149636), ElleFen.IconSet.SplitMenu(149640)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(149644), ElleFen.IconSet.SplitMenu(149648)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357001))
        ElleFen.FileConverter.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149652), ElleFen.IconSet.SplitMenu(149656)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149660))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357030))
        ElleFen.ContextCollection.SplitMenu(ElleFen.ToolbarResolverConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149664), System.Drawing.ContentAlignment))
        ' IconList owns the second item collection, thirteen entries long. Its BuilderSerializer
        ' value is the one shared with the other two strips.
        ElleFen.FormSettingsConditionTable.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(149668)))
        Dim menuItems2 As System.Windows.Forms.ToolStripItemCollection = ElleFen.ProjectContextConditionTable.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me))
        Dim menuItemArray2 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(149672))
        menuItemArray2(ElleFen.IconSet.SplitMenu(149676)) = ElleFen.RegistryScopeConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149680)) = ElleFen.StubTableConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149684)) = ElleFen.DiskConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149688)) = ElleFen.ActivityTokenConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149692)) = ElleFen.MenuListConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149696)) = ElleFen.PageConverterConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149700)) = ElleFen.ResourceAttributeConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149704)) = ElleFen.QueueCollectionConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149708)) = ElleFen.PathSiteConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149712)) = ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me)
        ' EmulatorStream is one of the thirteen entries and gets its own twelve-item list further
        ' down. The entry must exist before that list is read from it.
        menuItemArray2(ElleFen.IconSet.SplitMenu(149716)) = ElleFen.EmulatorStreamConditionTable.SplitMenu(Me)
        menuItemArray2(ElleFen.IconSet.SplitMenu(149720)) = ElleFen.RegistryCollectionConditionTable.SplitMenu(Me)
        ' ViewHelper is also an entry here and gets a sixteen-item list of its own further down.
        menuItemArray2(ElleFen.IconSet.SplitMenu(149724)) = ElleFen.ViewHelperConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(menuItems2, menuItemArray2)
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319549))
        ElleFen.AssistantProviderConditionTable.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149728), System.Windows.Forms.ToolStripRenderMode))
        ElleFen.FileConverter.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149732), ElleFen.IconSet.SplitMenu(149736)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.RegistryScopeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149740), ElleFen.IconSet.SplitMenu(149744), ElleFen.IconSet.SplitMenu(149748)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.RegistryScopeConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319584))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.RegistryScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319631))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.RegistryScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149752), ElleFen.IconSet.SplitMenu(149756)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.RegistryScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319666))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.StubTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149760), ElleFen.IconSet.SplitMenu(149764), ElleFen.IconSet.SplitMenu(149768)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.StubTableConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319679))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StubTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319730))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StubTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149772), ElleFen.IconSet.SplitMenu(149776)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.StubTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319769))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DiskConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149780), ElleFen.IconSet.SplitMenu(149784), ElleFen.IconSet.SplitMenu(149788)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.DiskConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319788))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DiskConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319843))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DiskConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149792), ElleFen.IconSet.SplitMenu(149796)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DiskConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319886))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ActivityTokenConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149800), ElleFen.IconSet.SplitMenu(149804), ElleFen.IconSet.SplitMenu(149808)))
        ' From ActivityToken onward in this list, DriveStack takes
        ' PcitureSerializerConditionTable.SplitMenu() instead of a value read from resources.
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ActivityTokenConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivityTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319909))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivityTokenConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149812), ElleFen.IconSet.SplitMenu(149816)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ActivityTokenConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319944))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.MenuListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319957))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.MenuListConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149820), ElleFen.IconSet.SplitMenu(149824)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PageConverterConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149828), ElleFen.IconSet.SplitMenu(149832), ElleFen.IconSet.SplitMenu(149836)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.PageConverterConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PageConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319996))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PageConverterConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149840), ElleFen.IconSet.SplitMenu(149844)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PageConverterConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319219))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ResourceAttributeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149848), ElleFen.IconSet.SplitMenu(149852), ElleFen.IconSet.SplitMenu(149856)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ResourceAttributeConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ResourceAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320039))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ResourceAttributeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149860), ElleFen.IconSet.SplitMenu(149864)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ResourceAttributeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319310))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.QueueCollectionConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149868), ElleFen.IconSet.SplitMenu(149872), ElleFen.IconSet.SplitMenu(149876)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.QueueCollectionConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.QueueCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320080))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.QueueCollectionConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149880), ElleFen.IconSet.SplitMenu(149884)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.QueueCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313004))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PathSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320119))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PathSiteConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149888), ElleFen.IconSet.SplitMenu(149892)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149896), ElleFen.IconSet.SplitMenu(149900), ElleFen.IconSet.SplitMenu(149904)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320158))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149908), ElleFen.IconSet.SplitMenu(149912)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ConnectionLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320215))
        ' This collection is read through DirectoryType from an item that sits in the second
        ' array, not through ProjectContext from a strip. The twelve items here therefore form a
        ' list under that item.
        Dim menuItems3 As System.Windows.Forms.ToolStripItemCollection = ElleFen.DirectoryTypeConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me))
        Dim menuItemArray3 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(149916))
        menuItemArray3(ElleFen.IconSet.SplitMenu(149920)) = ElleFen.GroupSettingsConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149924)) = ElleFen.ClientListConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149928)) = ElleFen.IconStreamConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149932)) = ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149936)) = ElleFen.StoreScopeConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149940)) = ElleFen.StubProviderConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149944)) = ElleFen.BuilderManagerConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149948)) = ElleFen.MethodServiceConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149952)) = ElleFen.VectorOptionsConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149956)) = ElleFen.QueueDesignerConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149960)) = ElleFen.TreeNodeLayoutConditionTable.SplitMenu(Me)
        menuItemArray3(ElleFen.IconSet.SplitMenu(149964)) = ElleFen.TextFileStreamConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(menuItems3, menuItemArray3)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(149968), ElleFen.IconSet.SplitMenu(149972), ElleFen.IconSet.SplitMenu(149976)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320240))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(149980), ElleFen.IconSet.SplitMenu(149984)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320289))

        ' GroupSettings, and ActivitySerializer in the fourth list, get two flags and a
        ' CheckState. CheckState has three defined members: Unchecked, Checked and Indeterminate.
        ElleFen.MemoryCollectionConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149988) <> 0)
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(149992) <> 0)
        ElleFen.DirectoryScopeConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(149996), System.Windows.Forms.CheckState))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150000), ElleFen.IconSet.SplitMenu(150004), ElleFen.IconSet.SplitMenu(150008)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320304))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150012), ElleFen.IconSet.SplitMenu(150016)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320373))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ClientListConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150020), ElleFen.IconSet.SplitMenu(150024), ElleFen.IconSet.SplitMenu(150028)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ClientListConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320410))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ClientListConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150032), ElleFen.IconSet.SplitMenu(150036)))
        ' Many items in the third and fourth lists get only the BookmarkHelper flag, without the
        ' MemoryCollection flag and CheckState that GroupSettings has.
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.IconStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150040) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.IconStreamConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150044), ElleFen.IconSet.SplitMenu(150048), ElleFen.IconSet.SplitMenu(150052)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.IconStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320451))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.IconStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150056), ElleFen.IconSet.SplitMenu(150060)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.IconStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320536))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150064) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150068), ElleFen.IconSet.SplitMenu(150072), ElleFen.IconSet.SplitMenu(150076)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320593))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150080), ElleFen.IconSet.SplitMenu(150084)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.EmulatorEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320678))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.StoreScopeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150088), ElleFen.IconSet.SplitMenu(150092), ElleFen.IconSet.SplitMenu(150096)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StoreScopeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320735))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StoreScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150100), ElleFen.IconSet.SplitMenu(150104)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.StubProviderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150108) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.StubProviderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150112), ElleFen.IconSet.SplitMenu(150116), ElleFen.IconSet.SplitMenu(150120)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StubProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320776))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StubProviderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150124), ElleFen.IconSet.SplitMenu(150128)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.StubProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320855))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.BuilderManagerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150132) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.BuilderManagerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150136), ElleFen.IconSet.SplitMenu(150140), ElleFen.IconSet.SplitMenu(150144)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.BuilderManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320906))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.BuilderManagerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150148), ElleFen.IconSet.SplitMenu(150152)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.BuilderManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320983))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.MethodServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150156) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.MethodServiceConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150160), ElleFen.IconSet.SplitMenu(150164), ElleFen.IconSet.SplitMenu(150168)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.MethodServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321032))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.MethodServiceConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150172), ElleFen.IconSet.SplitMenu(150176)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.MethodServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321113))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.VectorOptionsConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150180), ElleFen.IconSet.SplitMenu(150184), ElleFen.IconSet.SplitMenu(150188)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.VectorOptionsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321166))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.VectorOptionsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150192), ElleFen.IconSet.SplitMenu(150196)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.QueueDesignerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150200) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.QueueDesignerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150204), ElleFen.IconSet.SplitMenu(150208), ElleFen.IconSet.SplitMenu(150212)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.QueueDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321207))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.QueueDesignerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150216), ElleFen.IconSet.SplitMenu(150220)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.QueueDesignerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321288))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TreeNodeLayoutConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150224), ElleFen.IconSet.SplitMenu(150228), ElleFen.IconSet.SplitMenu(150232)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TreeNodeLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321341))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TreeNodeLayoutConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150236), ElleFen.IconSet.SplitMenu(150240)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.TextFileStreamConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150244) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.TextFileStreamConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150248), ElleFen.IconSet.SplitMenu(150252), ElleFen.IconSet.SplitMenu(150256)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.TextFileStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321382))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.TextFileStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150260), ElleFen.IconSet.SplitMenu(150264)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.TextFileStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321443))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.RegistryCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321472))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.RegistryCollectionConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150268), ElleFen.IconSet.SplitMenu(150272)))
        ' The fourth list is read from ViewHelper in the same way as the third. It holds sixteen
        ' items, so its length value must allow indexes up to fifteen.
        Dim menuItems4 As System.Windows.Forms.ToolStripItemCollection = ElleFen.DirectoryTypeConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me))
        Dim menuItemArray4 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(150276))
        menuItemArray4(ElleFen.IconSet.SplitMenu(150280)) = ElleFen.NetworkStackConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150284)) = ElleFen.CommandStackConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150288)) = ElleFen.NodeStreamConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150292)) = ElleFen.RegistryFactoryConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150296)) = ElleFen.DirectoryEditorConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150300)) = ElleFen.SelectionProviderConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150304)) = ElleFen.DirectoryServiceConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150308)) = ElleFen.VectorTableConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150312)) = ElleFen.ControlManagerConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150316)) = ElleFen.AspectTreeConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150320)) = ElleFen.SymbolLoaderConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150324)) = ElleFen.OptionsEventArgsConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150328)) = ElleFen.QueueTreeConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150332)) = ElleFen.StoreEditorConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150336)) = ElleFen.AssistantDictionaryConditionTable.SplitMenu(Me)
        menuItemArray4(ElleFen.IconSet.SplitMenu(150340)) = ElleFen.ActivitySerializerConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(menuItems4, menuItemArray4)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150344), ElleFen.IconSet.SplitMenu(150348), ElleFen.IconSet.SplitMenu(150352)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321513))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150356), ElleFen.IconSet.SplitMenu(150360)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321548))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.NetworkStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150364) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.NetworkStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150368), ElleFen.IconSet.SplitMenu(150372), ElleFen.IconSet.SplitMenu(150376)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.NetworkStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321561))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.NetworkStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150380), ElleFen.IconSet.SplitMenu(150384)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.NetworkStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321636))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.CommandStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150388) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.CommandStackConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150392), ElleFen.IconSet.SplitMenu(150396), ElleFen.IconSet.SplitMenu(150400)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.CommandStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321689))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.CommandStackConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150404), ElleFen.IconSet.SplitMenu(150408)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.CommandStackConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321770))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.NodeStreamConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321823))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.NodeStreamConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150412), ElleFen.IconSet.SplitMenu(150416)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.RegistryFactoryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150420) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.RegistryFactoryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150424), ElleFen.IconSet.SplitMenu(150428), ElleFen.IconSet.SplitMenu(150432)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.RegistryFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321862))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.RegistryFactoryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150436), ElleFen.IconSet.SplitMenu(150440)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.RegistryFactoryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321937))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.DirectoryEditorConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150444) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DirectoryEditorConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150448), ElleFen.IconSet.SplitMenu(150452), ElleFen.IconSet.SplitMenu(150456)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DirectoryEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321990))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DirectoryEditorConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150460), ElleFen.IconSet.SplitMenu(150464)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DirectoryEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322065))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SelectionProviderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322118))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SelectionProviderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150468), ElleFen.IconSet.SplitMenu(150472)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.DirectoryServiceConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150476) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DirectoryServiceConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150480), ElleFen.IconSet.SplitMenu(150484), ElleFen.IconSet.SplitMenu(150488)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DirectoryServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322157))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DirectoryServiceConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150492), ElleFen.IconSet.SplitMenu(150496)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DirectoryServiceConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322230))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.VectorTableConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150500) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.VectorTableConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150504), ElleFen.IconSet.SplitMenu(150508), ElleFen.IconSet.SplitMenu(150512)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.VectorTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322279))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.VectorTableConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150516), ElleFen.IconSet.SplitMenu(150520)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.VectorTableConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322352))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ControlManagerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322401))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ControlManagerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150524), ElleFen.IconSet.SplitMenu(150528)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.AspectTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150532) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.AspectTreeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150536), ElleFen.IconSet.SplitMenu(150540), ElleFen.IconSet.SplitMenu(150544)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.AspectTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322440))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.AspectTreeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150548), ElleFen.IconSet.SplitMenu(150552)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.AspectTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322519))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.SymbolLoaderConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150556) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.SymbolLoaderConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150560), ElleFen.IconSet.SplitMenu(150564), ElleFen.IconSet.SplitMenu(150568)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.SymbolLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322572))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.SymbolLoaderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150572), ElleFen.IconSet.SplitMenu(150576)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.SymbolLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322649))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.OptionsEventArgsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322700))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.OptionsEventArgsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150580), ElleFen.IconSet.SplitMenu(150584)))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.QueueTreeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150588) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.QueueTreeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150592), ElleFen.IconSet.SplitMenu(150596), ElleFen.IconSet.SplitMenu(150600)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.QueueTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322741))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.QueueTreeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150604), ElleFen.IconSet.SplitMenu(150608)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.QueueTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322820))
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.StoreEditorConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150612) <> 0)
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.StoreEditorConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150616), ElleFen.IconSet.SplitMenu(150620), ElleFen.IconSet.SplitMenu(150624)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StoreEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322873))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StoreEditorConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150628), ElleFen.IconSet.SplitMenu(150632)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.StoreEditorConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(322950))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.AssistantDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323001))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.AssistantDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150636), ElleFen.IconSet.SplitMenu(150640)))

        ElleFen.MemoryCollectionConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150644) <> 0)
        ElleFen.BookmarkHelperConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(150648) <> 0)
        ElleFen.DirectoryScopeConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(150652), System.Windows.Forms.CheckState))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150656), ElleFen.IconSet.SplitMenu(150660), ElleFen.IconSet.SplitMenu(150664)))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323042))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150668), ElleFen.IconSet.SplitMenu(150672)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323091))
        ' ToolboxDictionary owns the fifth collection of eleven entries and is set up like
        ' TextFileInfo and IconList.
        ElleFen.FormSettingsConditionTable.SplitMenu(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(150676)))
        Dim menuItems5 As System.Windows.Forms.ToolStripItemCollection = ElleFen.ProjectContextConditionTable.SplitMenu(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me))
        Dim menuItemArray5 As System.Windows.Forms.ToolStripItem() = ElleFen.SymbolContextPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(150680))
        menuItemArray5(ElleFen.IconSet.SplitMenu(150684)) = ElleFen.AddinConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150688)) = ElleFen.PaneCollectionConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150692)) = ElleFen.EditorContextConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150696)) = ElleFen.DialogConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150700)) = ElleFen.QueueQueueConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150704)) = ElleFen.ReferenceSettingsConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150708)) = ElleFen.StoreTreeConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150712)) = ElleFen.QueueSetConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150716)) = ElleFen.EmulatorLoaderConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150720)) = ElleFen.IconResolverConditionTable.SplitMenu(Me)
        menuItemArray5(ElleFen.IconSet.SplitMenu(150724)) = ElleFen.ActivityResolverConditionTable.SplitMenu(Me)
        ElleFen.LineListConditionTable.SplitMenu(menuItems5, menuItemArray5)
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319549))
        ElleFen.AssistantProviderConditionTable.SplitMenu(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(150728), System.Windows.Forms.ToolStripRenderMode))
        ElleFen.FileConverter.SplitMenu(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150732), ElleFen.IconSet.SplitMenu(150736)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.AddinConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150740), ElleFen.IconSet.SplitMenu(150744), ElleFen.IconSet.SplitMenu(150748)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.AddinConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(357077))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.AddinConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357130))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.AddinConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150752), ElleFen.IconSet.SplitMenu(150756)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.AddinConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357171))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.PaneCollectionConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150760), ElleFen.IconSet.SplitMenu(150764), ElleFen.IconSet.SplitMenu(150768)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.PaneCollectionConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(357198))))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.PaneCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357251))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.PaneCollectionConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150772), ElleFen.IconSet.SplitMenu(150776)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.PaneCollectionConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357292))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.EditorContextConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323412))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.EditorContextConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150780), ElleFen.IconSet.SplitMenu(150784)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.DialogConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150788), ElleFen.IconSet.SplitMenu(150792), ElleFen.IconSet.SplitMenu(150796)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.DialogConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.DialogConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357319))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.DialogConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150800), ElleFen.IconSet.SplitMenu(150804)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.DialogConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357366))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.QueueQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150808), ElleFen.IconSet.SplitMenu(150812), ElleFen.IconSet.SplitMenu(150816)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.QueueQueueConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.QueueQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357425))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.QueueQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150820), ElleFen.IconSet.SplitMenu(150824)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.QueueQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357466))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ReferenceSettingsConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323703))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ReferenceSettingsConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150828), ElleFen.IconSet.SplitMenu(150832)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.StoreTreeConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150836), ElleFen.IconSet.SplitMenu(150840), ElleFen.IconSet.SplitMenu(150844)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.StoreTreeConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.StoreTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357519))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.StoreTreeConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150848), ElleFen.IconSet.SplitMenu(150852)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.StoreTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357572))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.QueueSetConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150856), ElleFen.IconSet.SplitMenu(150860), ElleFen.IconSet.SplitMenu(150864)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.QueueSetConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.QueueSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357637))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.QueueSetConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150868), ElleFen.IconSet.SplitMenu(150872)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.QueueSetConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357692))
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.EmulatorLoaderConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(323980))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.EmulatorLoaderConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150876), ElleFen.IconSet.SplitMenu(150880)))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.IconResolverConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150884), ElleFen.IconSet.SplitMenu(150888), ElleFen.IconSet.SplitMenu(150892)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.IconResolverConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.IconResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324021))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.IconResolverConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150896), ElleFen.IconSet.SplitMenu(150900)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.IconResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357759))
        ElleFen.StoreCollectionConditionTable.SplitMenu(ElleFen.ActivityResolverConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150904), ElleFen.IconSet.SplitMenu(150908), ElleFen.IconSet.SplitMenu(150912)))
        ElleFen.DriveStackConditionTable.SplitMenu(ElleFen.ActivityResolverConditionTable.SplitMenu(Me), ElleFen.PcitureSerializerConditionTable.SplitMenu())
        ElleFen.ReferenceInfoConditionTable.SplitMenu(ElleFen.ActivityResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(324107))
        ElleFen.FileListConditionTable.SplitMenu(ElleFen.ActivityResolverConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150916), ElleFen.IconSet.SplitMenu(150920)))
        ElleFen.ServerManagerConditionTable.SplitMenu(ElleFen.ActivityResolverConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357798))
        ' XmlFileQueue, EmulatorQueue, PaneQueue and SolutionDictionary follow one sequence of
        ' anchoring, colours, FlatStyle, font, image, alignment, position, size and a StubTree
        ' value, and each is paired with AssemblyStack. PaneQueue and SolutionDictionary also get
        ' a Dialog flag.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(150924), System.Windows.Forms.AnchorStyles))
        ElleFen.GroupStack.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150928), ElleFen.IconSet.SplitMenu(150932), ElleFen.IconSet.SplitMenu(150936)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150940), ElleFen.IconSet.SplitMenu(150944), ElleFen.IconSet.SplitMenu(150948)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150952), ElleFen.IconSet.SplitMenu(150956), ElleFen.IconSet.SplitMenu(150960)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(150964), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(150968)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(150972), ElleFen.IconSet.SplitMenu(150976), ElleFen.IconSet.SplitMenu(150980)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(357837))))
        ElleFen.FormList.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(150984), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(150988), ElleFen.IconSet.SplitMenu(150992)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357882))
        ElleFen.FileConverter.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(150996), ElleFen.IconSet.SplitMenu(151000)))
        ElleFen.DeviceService.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151004))
        ElleFen.StubTree.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357915))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151008), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357936))
        ElleFen.FunctionManager.SplitMenu(ElleFen.XmlFileQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151012) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151016), System.Windows.Forms.AnchorStyles))
        ElleFen.GroupStack.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151020), ElleFen.IconSet.SplitMenu(151024), ElleFen.IconSet.SplitMenu(151028)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151032), ElleFen.IconSet.SplitMenu(151036), ElleFen.IconSet.SplitMenu(151040)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151044), ElleFen.IconSet.SplitMenu(151048), ElleFen.IconSet.SplitMenu(151052)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151056), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(151060)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151064), ElleFen.IconSet.SplitMenu(151068), ElleFen.IconSet.SplitMenu(151072)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319173))))
        ElleFen.FormList.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151076), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(151080), ElleFen.IconSet.SplitMenu(151084)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319202))
        ElleFen.FileConverter.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151088), ElleFen.IconSet.SplitMenu(151092)))
        ElleFen.DeviceService.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151096))
        ElleFen.StubTree.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319219))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151100), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(357993))
        ElleFen.FunctionManager.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151104) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151108), System.Windows.Forms.AnchorStyles))
        ElleFen.GroupStack.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151112), ElleFen.IconSet.SplitMenu(151116), ElleFen.IconSet.SplitMenu(151120)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.Dialog.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151124) <> 0)
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151128), ElleFen.IconSet.SplitMenu(151132), ElleFen.IconSet.SplitMenu(151136)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151140), ElleFen.IconSet.SplitMenu(151144), ElleFen.IconSet.SplitMenu(151148)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151152), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(151156)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151160), ElleFen.IconSet.SplitMenu(151164), ElleFen.IconSet.SplitMenu(151168)))
        ' PaneQueue is the only one of the four whose ComponentToken value comes from
        ' MethodSiteConditionTable instead of from resources.
        ElleFen.ComponentToken.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.MethodSiteConditionTable.SplitMenu())
        ElleFen.FormList.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151172), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(151176), ElleFen.IconSet.SplitMenu(151180)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319289))
        ElleFen.FileConverter.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151184), ElleFen.IconSet.SplitMenu(151188)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151192))
        ElleFen.StubTree.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319310))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151196), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(358086))
        ElleFen.FunctionManager.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151200) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151204), System.Windows.Forms.AnchorStyles))
        ElleFen.GroupStack.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151208), ElleFen.IconSet.SplitMenu(151212), ElleFen.IconSet.SplitMenu(151216)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.Dialog.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151220) <> 0)
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151224), ElleFen.IconSet.SplitMenu(151228), ElleFen.IconSet.SplitMenu(151232)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151236), ElleFen.IconSet.SplitMenu(151240), ElleFen.IconSet.SplitMenu(151244)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151248), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.LoadImages(151252)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151256), ElleFen.IconSet.SplitMenu(151260), ElleFen.IconSet.SplitMenu(151264)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(319418))))
        ElleFen.FormList.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151268), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(151272), ElleFen.IconSet.SplitMenu(151276)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319445))
        ElleFen.FileConverter.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151280), ElleFen.IconSet.SplitMenu(151284)))
        ElleFen.DeviceService.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151288))
        ElleFen.StubTree.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313004))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151292), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(358171))
        ElleFen.FunctionManager.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151296) <> 0)
        ' AssemblyStack gets its own four settings only after every ControlScope line has paired
        ' it with a control.
        ElleFen.XmlFileStream.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151300))
        ElleFen.FileStack.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151304))
        ElleFen.AssistantSet.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151308) <> 0)
        ElleFen.FunctionSite.SplitMenu(ElleFen.AssemblyStackConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151312))
        ' TemplateSite holds the three controls set up in the DiskProvider, Device and
        ' ToolbarResolver blocks. Its border is set here, before they are given to it.
        ElleFen.ContextProviderConditionTable.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151316), System.Windows.Forms.BorderStyle))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me)), ElleFen.ToolbarResolverConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me)), ElleFen.DeviceConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me)), ElleFen.DiskProviderConditionTable.SplitMenu(Me))
        ElleFen.ConnectionToken.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(151320), System.Windows.Forms.DockStyle))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(151324), ElleFen.IconSet.SplitMenu(151328)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317592))
        ElleFen.FileConverter.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151332), ElleFen.IconSet.SplitMenu(151336)))
        ElleFen.DeviceService.SplitMenu(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151340))
        ' The form is given the PartitionContext control, so that control's block must already
        ' have run.
        ElleFen.ActivitySet.ClearContext(Me, ElleFen.PartitionContextConditionTable.SplitMenu(Me))
        ElleFen.Pciture.SplitMenu(Me, New System.Drawing.SizeF(ElleFen.IconSet.LoadImages(151344), ElleFen.IconSet.LoadImages(151348)))
        ElleFen.PluginContext.SplitMenu(Me, CType(ElleFen.IconSet.SplitMenu(151352), System.Windows.Forms.AutoScaleMode))
        ElleFen.ServerAttribute.SplitMenu(Me, ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(151356), ElleFen.IconSet.SplitMenu(151360), ElleFen.IconSet.SplitMenu(151364)))
        ' Width and height come from two stored numbers, separate from the size set by the
        ' StreamList line below.
        ElleFen.EditorSet.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151368), ElleFen.IconSet.SplitMenu(151372)))
        ' These seven containers are given to the form only after each has been fully configured:
        ' TemplateSite, XmlFileQueue, EmulatorQueue, PaneQueue, SolutionDictionary, PartitionTree
        ' and ViewAttribute.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.TemplateSiteConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.XmlFileQueueConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.EmulatorQueueConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PaneQueueConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PartitionTreeConditionTable.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.ViewAttributeConditionTable.SplitMenu(Me))
        ' Form-wide flags follow. Each one is True exactly when its stored number is nonzero.
        ElleFen.LineSerializerConditionTable.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151376) <> 0)
        ElleFen.PathLayout.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151380) <> 0)
        ElleFen.ConfigSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151384) <> 0)
        ElleFen.FunctionCollection.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151388) <> 0)
        ElleFen.StreamListConditionTable.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(151392), ElleFen.IconSet.SplitMenu(151396)))
        ' The form takes BuilderSerializer.ClearContext with its own NodeService value, not the
        ' SplitMenu form that is used for the controls.
        ElleFen.BuilderSerializer.ClearContext(Me, ElleFen.NodeService.SplitMenu(358258))
        ElleFen.GroupService.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151400) <> 0)
        ElleFen.OptionsSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151404) <> 0)
        ' The number becomes a FormStartPosition without a range check. Only the defined members,
        ' from Manual to CenterParent, give a known placement.
        ElleFen.MethodStack.ClearContext(Me, CType(ElleFen.IconSet.SplitMenu(151408), System.Windows.Forms.FormStartPosition))
        ElleFen.NodeResolver.SplitMenu(Me, ElleFen.NodeService.SplitMenu(251198))
        ' These closing calls match the opening group near the top, with the same six containers
        ' in the same order. ViewAttribute also gets one extra OutlineSettings call.
        ElleFen.DatabaseScope.ClearContext(ElleFen.ViewAttributeConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151412) <> 0)
        ElleFen.OutlineSettings.ClearContext(ElleFen.ViewAttributeConditionTable.SplitMenu(Me))
        ElleFen.DatabaseScope.ClearContext(ElleFen.TextFileInfoConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151416) <> 0)
        ElleFen.FileTableConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me))
        ElleFen.DatabaseScope.ClearContext(ElleFen.IconListConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151420) <> 0)
        ElleFen.DatabaseScope.ClearContext(ElleFen.ToolboxDictionaryConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151424) <> 0)
        ElleFen.DatabaseScope.ClearContext(ElleFen.TemplateSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(151428) <> 0)
        ' This last call on Me matches StreamStack.SplitMenu(Me) near the top. It must stay after
        ' every line that configures the form or its children.
        ElleFen.DatabaseScope.SplitMenu(Me, ElleFen.IconSet.SplitMenu(151432) <> 0)
    End Sub
End Class
End Namespace
