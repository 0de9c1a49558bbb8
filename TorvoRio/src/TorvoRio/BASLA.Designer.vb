Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASLA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = ElleFen.ControlSet.SplitMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = ElleFen.TextFileCollection.SplitMenu(ElleFen.StoreInfo.SplitMenu(ElleFen.DriveStreamCommandManager.SplitMenu()))
        ElleFen.QueueQueuePartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.ReferenceSettingsPartitionSettings.SplitMenu(Me, ElleFen.AssemblyToolboxLayout.SplitMenu())
        ElleFen.StoreTreePartitionSettings.SplitMenu(Me, ElleFen.ProcessTreeConditionTable.SplitMenu(Me.components))
        ElleFen.QueueSetPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.EmulatorLoaderPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.IconResolverPartitionSettings.SplitMenu(Me, ElleFen.NodeScopeToolboxLayout.SplitMenu())
        ElleFen.FunctionLayoutConditionTable.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me))
        ElleFen.StreamStack.SplitMenu(Me)
        ElleFen.ClientSerializer.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363788))
        ElleFen.MethodHelper.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(394692), ElleFen.IconSet.ebf(363792), ElleFen.IconSet.SplitMenu(363796), ElleFen.IconSet.SplitMenu(363800), ElleFen.IconSet.SplitMenu(363804)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.TreeNodeToolboxLayout.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(363808), ElleFen.IconSet.SplitMenu(363812)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313619))
        ElleFen.FileConverter.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(363816), ElleFen.IconSet.SplitMenu(363820)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363824))
        ElleFen.ContextCollection.SplitMenu(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363828))
        ElleFen.EmulatorQueuePartitionSettings.ClearContext(ElleFen.PartitionContextPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363832))
        ElleFen.ConnectionToken.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363836))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(363840), ElleFen.IconSet.SplitMenu(363844)))
        ElleFen.ActivityResolverPartitionSettings.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363848))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(436982))
        ElleFen.FileConverter.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(363852), ElleFen.IconSet.SplitMenu(363856)))
        ElleFen.AssemblyStackPartitionSettings.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363860))
        ElleFen.DeviceService.SplitMenu(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363864))
        ElleFen.EmulatorQueuePartitionSettings.ClearContext(ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363868))
        ElleFen.AddinConverterToolboxLayout.SplitMenu(ElleFen.ToolbarResolverPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363872))
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363876))
        ElleFen.ClientSerializer.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.MethodHelper.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(363880), ElleFen.IconSet.SplitMenu(363884), ElleFen.IconSet.SplitMenu(363888), ElleFen.IconSet.SplitMenu(363892)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(363896), ElleFen.IconSet.SplitMenu(363900), ElleFen.IconSet.SplitMenu(363904)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(363908), ElleFen.IconSet.SplitMenu(363912)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314664))
        ElleFen.FileConverter.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(363916), ElleFen.IconSet.SplitMenu(363920)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363924))
        ElleFen.ContextCollection.SplitMenu(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363928))
        ElleFen.EmulatorQueuePartitionSettings.ClearContext(ElleFen.DiskProviderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363932))
        ElleFen.MethodHelper.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(363936), ElleFen.IconSet.SplitMenu(363940), ElleFen.IconSet.SplitMenu(363944), ElleFen.IconSet.SplitMenu(363948)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(363952), ElleFen.IconSet.SplitMenu(363956), ElleFen.IconSet.SplitMenu(363960)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(363964), ElleFen.IconSet.SplitMenu(363968)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313632))
        ElleFen.FileConverter.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(363972), ElleFen.IconSet.SplitMenu(363976)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363980))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(528762))
        ElleFen.ContextCollection.SplitMenu(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363984))
        ElleFen.EmulatorQueuePartitionSettings.ClearContext(ElleFen.DevicePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363988))
        ElleFen.TemplateSerializer.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(420712))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(363992), ElleFen.IconSet.SplitMenu(363996)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(420747))
        ElleFen.FileConverter.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(364000), ElleFen.IconSet.SplitMenu(364004)))
        ElleFen.OutlineQueueToolboxLayout.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(364008))
        ElleFen.ConditionStackToolboxLayout.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(364012))
        ElleFen.TextFileToolboxLayout.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(364016))
        ElleFen.EmulatorQueuePartitionSettings.ClearContext(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(364020))
        ElleFen.Pciture.SplitMenu(Me, New System.Drawing.SizeF(ElleFen.IconSet.ebf(364024), ElleFen.IconSet.ebf(364028)))
        ElleFen.PluginContext.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364032))
        ElleFen.ServerAttribute.SplitMenu(Me, ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(364036), ElleFen.IconSet.SplitMenu(364040), ElleFen.IconSet.SplitMenu(364044)))
        ElleFen.DirectoryTree.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364048))
        ElleFen.EditorSet.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(364052), ElleFen.IconSet.SplitMenu(364056)))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PaneQueuePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.DevicePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.DiskProviderPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PartitionContextPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.XmlFileQueuePartitionSettings.SplitMenu(Me))
        ElleFen.LineSerializerConditionTable.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364060))
        ElleFen.ToolbarFactory.ClearContext(Me, ElleFen.IconSet.SplitMenu(364064))
        ElleFen.BuilderSerializer.ClearContext(Me, ElleFen.NodeService.SplitMenu(542974))
        ElleFen.GroupService.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364068))
        ElleFen.OptionsSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364072))
        ElleFen.MethodStack.ClearContext(Me, ElleFen.IconSet.SplitMenu(364076))
        ElleFen.NodeResolver.SplitMenu(Me, ElleFen.NodeService.SplitMenu(542974))
        ElleFen.EmulatorQueuePartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364080))
        ElleFen.FileTableConditionTable.SplitMenu(ElleFen.PaneQueuePartitionSettings.SplitMenu(Me))
        ElleFen.DatabaseScope.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364084))
    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
End Namespace
