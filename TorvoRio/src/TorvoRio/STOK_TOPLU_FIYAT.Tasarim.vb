' Builds the form and all of its child components in one top-to-bottom pass, handing every step to
' static ElleFen helpers. Most lines fetch a component with a one-argument
' XPartitionSettings.SplitMenu(Me) getter and pass it, with a single value, to another helper.
' Values come from ElleFen.IconSet.SplitMenu or IconSet.ebf by integer key, and are then cast to
' WinForms enums, compared with zero, or paired into Point and Size; other values come from
' NodeService.SplitMenu. Shared objects are created first, then components are configured group by
' group and attached to containers, and form-wide settings come last.
Namespace TorvoRio
Partial Class STOK_TOPLU_FIYAT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub SplitMenu()
        ' nextVersion is a member of this class, not a local. It must be assigned here because the
        ' BookmarkLoader call in the first run of two-argument setters reads it. If this
        ' assignment were moved below that call, BookmarkLoader would receive whatever nextVersion
        ' held before the method ran. That call is the only unqualified read of nextVersion in
        ' this method. The nextVersion members read later belong to other types.
        nextVersion = ElleFen.ControlSet.SplitMenu()
        ' Nine style locals are created before any is used. Styles 5 through 9 are populated by
        ' helper calls and then attached to the ReferenceOptions object, each through a different
        ' helper. Styles 10 through 13 each go to one grid column. Every style is filled before it
        ' is attached, so the outcome does not depend on whether the receiver keeps the instance
        ' it is given or copies it.
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        ' Each of these lines makes its own call to AddinConverterConditionTable.SplitMenu.
        ' Whether the nine results are separate instances is decided by that helper, not by this
        ' method. Sharing one local between two styles would merge their settings only if the
        ' helper returns distinct objects in the first place.
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = ElleFen.AddinConverterConditionTable.SplitMenu()
        ' The resource manager is needed only by the four ComponentToken calls further down. Each
        ' of them looks up an entry with PathCollection.SplitMenu(resources, key) and wraps the
        ' result with ReferenceAttributePartitionSettings. The nested call on this line evaluates
        ' innermost first: ControlDictionaryCommandManager, then StoreInfo, then
        ' TextFileCollection.
        Dim resources As System.ComponentModel.ComponentResourceManager = ElleFen.TextFileCollection.SplitMenu(ElleFen.StoreInfo.SplitMenu(ElleFen.ControlDictionaryCommandManager.SplitMenu()))
        ' From here through the ResourceEventArgs line, each call is a two-argument SplitMenu on
        ' some PartitionSettings type, taking the form and a value produced by another helper. The
        ' one-argument getters used later carry different type names, so nothing here shows which
        ' getter returns any value stored in this run.
        ElleFen.WindowTablePartitionSettings.SplitMenu(Me, ElleFen.DiskOptions.SplitMenu())
        ElleFen.DatabaseSerializerPartitionSettings.SplitMenu(Me, ElleFen.ViewListConditionTable.SplitMenu())
        ElleFen.QueueStreamPartitionSettings.SplitMenu(Me, ElleFen.DiskOptions.SplitMenu())
        ElleFen.ActivatorCollectionPartitionSettings.SplitMenu(Me, ElleFen.ViewListConditionTable.SplitMenu())
        ElleFen.DockingPaneStackPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.OutlineLoaderPartitionSettings.SplitMenu(Me, ElleFen.FileDictionary.SplitMenu())
        ' ReferenceLayoutConditionTable.SplitMenu is called again on each of these ten consecutive
        ' lines rather than once into a shared local. Each setter therefore gets the result of its
        ' own call.
        ElleFen.PaneStreamPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.StreamSerializerPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.GroupLayoutPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ReferenceSerializerPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.OutlineFactoryPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ConditionCollectionPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.AspectCollectionPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ActionConverterPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ProjectProviderPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.ImageLayoutPartitionSettings.SplitMenu(Me, ElleFen.ReferenceLayoutConditionTable.SplitMenu())
        ElleFen.SolutionPartitionSettings.SplitMenu(Me, ElleFen.Queue.SplitMenu())
        ' PcitureSettingsPartitionSettings is the only setter in this run whose value is built
        ' with New, an ElleFen.ContextManager. Every other setter in the run gets its value from a
        ' factory call.
        ElleFen.PcitureSettingsPartitionSettings.SplitMenu(Me, New ElleFen.ContextManager())
        ElleFen.DriveAttributePartitionSettings.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.VectorResolverPartitionSettings.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.PaneSettingsPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.StoreManagerPartitionSettings.SplitMenu(Me, ElleFen.SymbolManagerConditionTable.SplitMenu())
        ElleFen.ContextTablePartitionSettings.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.ContextAttributePartitionSettings.SplitMenu(Me, ElleFen.TextFileFactory.SplitMenu())
        ElleFen.ActivityOptionsPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ElleFen.LineInfoPartitionSettings.SplitMenu(Me, ElleFen.AssemblyToolboxLayout.SplitMenu())
        ElleFen.ActivatorContextPartitionSettings.SplitMenu(Me, ElleFen.ProjectStack.SplitMenu())
        ' This is the point where nextVersion must already be set. BookmarkLoader.SplitMenu turns
        ' it into the value stored through BitmapCollectionPartitionSettings.
        ElleFen.BitmapCollectionPartitionSettings.SplitMenu(Me, ElleFen.BookmarkLoader.SplitMenu(nextVersion))
        ElleFen.DatabaseTreePartitionSettings.SplitMenu(Me, ElleFen.MethodQueueConditionTable.SplitMenu())
        ElleFen.ResourceEventArgsPartitionSettings.SplitMenu(Me, ElleFen.MethodFactory.SplitMenu())
        ' These three calls touch the ReferenceOptions object, the NodeResolver object and the
        ' form, in that order. The method's last lines touch the same three objects again in the
        ' same order: FileTableConditionTable first, then DatabaseScope and OutlineSettings
        ' ClearContext on NodeResolver, then their SplitMenu forms on the form. All other
        ' configuration sits between the two groups. New settings belong there too, and neither
        ' group should be moved or removed alone.
        ElleFen.FunctionLayoutConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me))
        ElleFen.StreamStack.ClearContext(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me))
        ElleFen.StreamStack.SplitMenu(Me)
        ' CType does not check that the integer is a defined AnchorStyles combination.
        ' AnchorStyles is a flags enum with Top 1, Bottom 2, Left 4 and Right 8, so an integer of
        ' 5 would mean Top Or Left and 15 would mean all four sides. Most component blocks in this
        ' method open with this call for their component; the ReferenceOptions and ResourceFactory
        ' blocks do not begin this way.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346300), System.Windows.Forms.AnchorStyles))
        ' The comparison with zero turns the integer into a Boolean: 0 gives False, and any other
        ' value, such as 1 or -1, gives True. Every Boolean argument in this method is formed this
        ' way.
        ElleFen.FormToken.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346304) <> 0)
        ' In this call and in every later Deployment call but one, the first argument is
        ' NodeService.SplitMenu(74561) and only the IconSet.ebf key changes. The exception is the
        ' DeviceFactory block. The result goes to MethodHelper, which also accepts values built by
        ' ActionManager and NodeScopeConditionTable in other blocks.
        ElleFen.MethodHelper.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346308)))
        ' OptionsDesigner.SplitMenu folds three IconSet integers into one value for
        ' EditorConverter. The same three-integer helper serves many other components and the form
        ' itself, so changing its parameters affects every block that uses it.
        ElleFen.EditorConverter.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346312), ElleFen.IconSet.SplitMenu(346316), ElleFen.IconSet.SplitMenu(346320)))
        ' The two IconSet results become X and then Y. For example, results of 12 and 34 would
        ' give Point(12, 34). Point is a structure, so MenuItemCollection receives its own copy of
        ' the value.
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346324), ElleFen.IconSet.SplitMenu(346328)))
        ' BuilderSerializer gets one NodeService value per component, and each block passes a
        ' different key. The form receives its own value through BuilderSerializer.ClearContext
        ' near the end.
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(397186))
        ' The Size is built as width then height. For example, results of 75 and 23 would give
        ' Size(75, 23). In every block that sets a Size through FileConverter, the next call is
        ' DeviceService with a bare integer.
        ElleFen.FileConverter.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346332), ElleFen.IconSet.SplitMenu(346336)))
        ElleFen.DeviceService.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346340))
        ' StubTree, which takes a NodeService value, appears only in the AddinTable, PageList,
        ' EmulatorCollection, StreamLoader, ActionSerializer and ResourceFactory blocks.
        ElleFen.StubTree.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(517872))
        ' Every ControlScope call passes the ContextStack object first, then a component and a
        ' NodeService value. ContextStack's own settings are applied later, between the
        ' EditorAttribute and ComponentType blocks. As a result, some ControlScope calls run
        ' before ContextStack is configured and two run after.
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(517915))
        ' A FunctionManager Boolean closes this block. The PageList, EmulatorCollection,
        ' StreamLoader, DriveSerializer, ActivityFactory, ActionSerializer and ResourceFactory
        ' blocks close the same way.
        ElleFen.FunctionManager.SplitMenu(ElleFen.AddinTablePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346344) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346348), System.Windows.Forms.AnchorStyles))
        ElleFen.FormToken.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346352) <> 0)
        ' ActivityDesigner is called only for PageList, and PageList is also the only component
        ' given EditorProviderConditionTable. Apart from these two calls and an ImageQueue call,
        ' its block follows the AddinTable pattern.
        ElleFen.ActivityDesigner.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346356) <> 0)
        ' ImageQueue receives the result of a parameterless MemoryHelper call, which is made again
        ' on each line that uses it. Those lines are in the PageList, StreamLoader,
        ' DriveSerializer, ActivityFactory, ActionSerializer and ResourceFactory blocks.
        ElleFen.ImageQueue.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.MethodHelper.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346360)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346364), ElleFen.IconSet.SplitMenu(346368), ElleFen.IconSet.SplitMenu(346372)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346376), ElleFen.IconSet.SplitMenu(346380)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518030))
        ElleFen.FileConverter.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346384), ElleFen.IconSet.SplitMenu(346388)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346392))
        ElleFen.EditorProviderConditionTable.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346396) <> 0)
        ElleFen.StubTree.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518049))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518086))
        ElleFen.FunctionManager.SplitMenu(ElleFen.PageListPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346400) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346404), System.Windows.Forms.AnchorStyles))
        ElleFen.FormToken.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346408) <> 0)
        ' EmulatorCollection's block adds two settings that no other block has: a Boolean through
        ' OptionsQueue and a CheckState through VectorResolver.
        ElleFen.OptionsQueue.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346412) <> 0)
        ' CheckState defines Unchecked 0, Checked 1 and Indeterminate 2. CType would pass a value
        ' such as 3 through unchanged as an undefined CheckState instead of raising an error here.
        ElleFen.VectorResolver.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346416), System.Windows.Forms.CheckState))
        ElleFen.MethodHelper.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346420)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346424), ElleFen.IconSet.SplitMenu(346428), ElleFen.IconSet.SplitMenu(346432)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346436), ElleFen.IconSet.SplitMenu(346440)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(397248))
        ElleFen.FileConverter.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346444), ElleFen.IconSet.SplitMenu(346448)))
        ElleFen.DeviceService.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346452))
        ElleFen.StubTree.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518224))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518267))
        ElleFen.FunctionManager.SplitMenu(ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346456) <> 0)
        ' StreamLoader's block repeats the PageList shape, including the ImageQueue call, but
        ' without ActivityDesigner and EditorProviderConditionTable. Its NodeService keys are its
        ' own.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346460), System.Windows.Forms.AnchorStyles))
        ElleFen.FormToken.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346464) <> 0)
        ElleFen.ImageQueue.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.MethodHelper.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346468)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346472), ElleFen.IconSet.SplitMenu(346476), ElleFen.IconSet.SplitMenu(346480)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346484), ElleFen.IconSet.SplitMenu(346488)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518382))
        ElleFen.FileConverter.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346492), ElleFen.IconSet.SplitMenu(346496)))
        ElleFen.DeviceService.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346500))
        ElleFen.StubTree.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518401))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518440))
        ElleFen.FunctionManager.SplitMenu(ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346504) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346508), System.Windows.Forms.AnchorStyles))
        ' PcitureOptions uses ToolbarDictionaryConditionTable where other blocks use FormToken for
        ' their first Boolean. It has no closing ControlScope or FunctionManager calls.
        ElleFen.ToolbarDictionaryConditionTable.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346512) <> 0)
        ElleFen.MethodHelper.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346516)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346520), ElleFen.IconSet.SplitMenu(346524), ElleFen.IconSet.SplitMenu(346528)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346532), ElleFen.IconSet.SplitMenu(346536)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314425))
        ElleFen.FileConverter.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346540), ElleFen.IconSet.SplitMenu(346544)))
        ElleFen.DeviceService.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346548))
        ElleFen.PartitionScope.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518576))
        ' ContentAlignment values are single bits, for example TopLeft 1, MiddleCenter 32 and
        ' BottomRight 1024. An integer of 32 would therefore select MiddleCenter. PartitionScope
        ' followed by ContextCollection appears for PcitureOptions, BitmapQueue and
        ' EditorAttribute. AssemblyHelper gets ContextCollection without PartitionScope.
        ElleFen.ContextCollection.SplitMenu(ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346552), System.Drawing.ContentAlignment))
        ' The ReferenceOptions block is the longest. It receives Booleans, the five cell styles 5
        ' to 9 interleaved with border, header and selection settings, and the column array. It
        ' ends with the Point, Size and integer that other components also get.
        ElleFen.ComponentOptionsConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346556) <> 0)
        ElleFen.FormHelperConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346560) <> 0)
        ' Style 5 gets only two settings before CommandFactoryConditionTable attaches it. Unlike
        ' styles 6, 7 and 8, it receives no DataGridViewContentAlignment through ControlInvoker.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle5, ElleFen.StoreInvokerConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle5, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346564)))
        ElleFen.CommandFactoryConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), DataGridViewCellStyle5)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346568), System.Windows.Forms.AnchorStyles))
        ' BorderStyle defines None 0, FixedSingle 1 and Fixed3D 2. The cast does not reject other
        ' integers.
        ElleFen.ConditionStreamConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346572), System.Windows.Forms.BorderStyle))
        ' DataGridViewContentAlignment uses single-bit values, for example NotSet 0, TopLeft 1,
        ' MiddleLeft 16 and BottomRight 1024. An integer of 16 would select MiddleLeft.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle6, CType(ElleFen.IconSet.SplitMenu(346576), System.Windows.Forms.DataGridViewContentAlignment))
        ' Styles 6 and 8 receive DockingPaneFactoryConditionTable and StubCollectionConditionTable
        ' results. Style 7 receives DeploymentTable and ControlEditor results in those places. All
        ' three share the ActivityLoader and DatabaseOptions results and a DataGridViewTriState.
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle6, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346580)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.StubCollectionConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle6, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ' DataGridViewTriState defines NotSet 0, True 1 and False 2. A value of 2 therefore
        ' switches the setting off rather than on, and 0 leaves it to be inherited.
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle6, CType(ElleFen.IconSet.SplitMenu(346584), System.Windows.Forms.DataGridViewTriState))
        ' Style 6 is attached only after ControlInvoker and the five other helpers have filled it.
        ' Adding a setting to style 6 below this line would rely on the receiver keeping the same
        ' instance.
        ElleFen.ActivatorSetConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), DataGridViewCellStyle6)
        ElleFen.TemplateServiceConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346588))
        ElleFen.MenuItemResolverConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346592), System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode))
        ' The collection comes from the ReferenceOptions object through OutlineOptions.SplitMenu.
        ' The new columns are handed to it in one call only after the array below is filled.
        Dim gridColumns As System.Windows.Forms.DataGridViewColumnCollection = ElleFen.OutlineOptions.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me))
        ' The array comes from ProcessInfoPartitionSettings.SplitMenu, called with an IconSet
        ' value. An array of a class type starts with every slot set to Nothing. A slot left
        ' unassigned would reach StoreTokenConditionTable as Nothing, and an IconSet index past
        ' the end would raise IndexOutOfRangeException.
        Dim newColumns As System.Windows.Forms.DataGridViewColumn() = ElleFen.ProcessInfoPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(346596))
        ' Each getter result must be assignable to DataGridViewColumn. StoreTokenConditionTable
        ' receives the columns in slot order, so the IconSet index on each line decides the order,
        ' not the order of these ten lines.
        newColumns(ElleFen.IconSet.SplitMenu(346600)) = ElleFen.DatabaseTokenPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346604)) = ElleFen.IconCollectionPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346608)) = ElleFen.NodeTreePartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346612)) = ElleFen.DirectoryPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346616)) = ElleFen.AssistantFactoryPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346620)) = ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346624)) = ElleFen.ActivatorStackPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346628)) = ElleFen.TextFileSetPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346632)) = ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me)
        newColumns(ElleFen.IconSet.SplitMenu(346636)) = ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me)
        ' All ten slots are assigned before this call, so the collection receives the complete
        ' array at once.
        ElleFen.StoreTokenConditionTable.SplitMenu(gridColumns, newColumns)
        ' Style 7 follows the same sequence as style 6: ControlInvoker, ConfigLoader,
        ' FunctionEventArgs, StoreProvider, ConfigScope, Menu, CommandOptions. It is then attached
        ' through MenuDictionaryConditionTable.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle7, CType(ElleFen.IconSet.SplitMenu(346640), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.DeploymentTableConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle7, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346644)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.ControlEditorConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle7, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle7, CType(ElleFen.IconSet.SplitMenu(346648), System.Windows.Forms.DataGridViewTriState))
        ElleFen.MenuDictionaryConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), DataGridViewCellStyle7)
        ElleFen.PackageConverterConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.LineStack.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346652), ElleFen.IconSet.SplitMenu(346656)))
        ElleFen.AspectScopeConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346660) <> 0)
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(403399))
        ElleFen.DomainSerializerConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346664) <> 0)
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle8, CType(ElleFen.IconSet.SplitMenu(346668), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.DockingPaneFactoryConditionTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle8, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346672)))
        ElleFen.StoreProviderConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.StubCollectionConditionTable.SplitMenu())
        ElleFen.ConfigScopeConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.ActivityLoaderConditionTable.SplitMenu())
        ElleFen.MenuConditionTable.SplitMenu(DataGridViewCellStyle8, ElleFen.DatabaseOptionsConditionTable.SplitMenu())
        ElleFen.CommandOptionsConditionTable.SplitMenu(DataGridViewCellStyle8, CType(ElleFen.IconSet.SplitMenu(346676), System.Windows.Forms.DataGridViewTriState))
        ' Style 8 is attached through ControlConverterConditionTable. Its content matches style 6
        ' except for its alignment and IconSet keys.
        ElleFen.ControlConverterConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), DataGridViewCellStyle8)
        ElleFen.EmulatorTypeConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346680))
        ' The row-header width mode is cast from an integer without a range check, like the
        ' column-header height mode above.
        ElleFen.QueueInvokerConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346684), System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode))
        ElleFen.ConfigLoaderConditionTable.SplitMenu(DataGridViewCellStyle9, ElleFen.EditorTable.SplitMenu())
        ElleFen.FunctionEventArgs.SplitMenu(DataGridViewCellStyle9, ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(346688)))
        ' Style 9 receives an EditorTable result and a Deployment value, then is attached through
        ' ProcessHelperConditionTable. The same parameterless EditorTable.SplitMenu also feeds
        ' DeviceFactory's LineColor and BitmapQueue's EditorConverter.
        ElleFen.ProcessHelperConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), DataGridViewCellStyle9)
        ' VectorSerializerConditionTable.SplitMenu is called afresh for each of these two lines.
        ' ConditionSite gets an integer, and NetworkEventArgs gets a DataGridViewTriState where 1
        ' is True and 2 is False.
        ElleFen.ConditionSite.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346692))
        ElleFen.NetworkEventArgs.SplitMenu(ElleFen.VectorSerializerConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(346696), System.Windows.Forms.DataGridViewTriState))
        ' DataGridViewSelectionMode defines CellSelect 0, FullRowSelect 1, FullColumnSelect 2,
        ' RowHeaderSelect 3 and ColumnHeaderSelect 4. An integer of 1 would therefore select
        ' FullRowSelect.
        ElleFen.PackageServiceConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346700), System.Windows.Forms.DataGridViewSelectionMode))
        ElleFen.FileConverter.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346704), ElleFen.IconSet.SplitMenu(346708)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346712))
        ' The ten columns placed in the array are configured here in the same order they were
        ' stored. Each gets a NodeService value through DomainAttribute, another through
        ' XmlFileEventArgs, and a Boolean through AssemblyOptions. Only DatabaseToken also gets
        ' NodeFactory's Boolean.
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DatabaseTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(62285))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DatabaseTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318905))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DatabaseTokenPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346716) <> 0)
        ElleFen.NodeFactory.SplitMenu(ElleFen.DatabaseTokenPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346720) <> 0)
        ' Style 10 gets a single setting, FormCollectionPartitionSettings.nextVersion, before it
        ' is attached to the IconCollection column. That is a member of another type and is
        ' separate from this class's nextVersion field.
        ElleFen.DockingPaneLoaderConditionTable.SplitMenu(DataGridViewCellStyle10, ElleFen.FormCollectionPartitionSettings.nextVersion)
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.IconCollectionPartitionSettings.SplitMenu(Me), DataGridViewCellStyle10)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.IconCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76056))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.IconCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395679))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.IconCollectionPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346724) <> 0)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.NodeTreePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76065))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.NodeTreePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395732))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.NodeTreePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346728) <> 0)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DirectoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76080))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DirectoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395785))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DirectoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346732) <> 0)
        ' ActivatorDesigner gives an integer to the Directory, DeviceLayout, TextFileSet,
        ' MenuItemSet and ControlLoader columns. ProcessSettings gives a further integer to
        ' DeviceLayout, TextFileSet and ControlLoader.
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.DirectoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346736))
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.AssistantFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76094))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.AssistantFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395838))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.AssistantFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346740) <> 0)
        ' Styles 11, 12 and 13 each receive one ControlInvoker alignment and are attached to the
        ' DeviceLayout, ActivatorStack and MenuItemSet columns. The DatabaseToken, NodeTree,
        ' Directory, AssistantFactory, TextFileSet and ControlLoader columns get no cell style.
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle11, CType(ElleFen.IconSet.SplitMenu(346744), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), DataGridViewCellStyle11)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76192))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346748))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395891))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346752) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.DeviceLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346756))
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle12, CType(ElleFen.IconSet.SplitMenu(346760), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.ActivatorStackPartitionSettings.SplitMenu(Me), DataGridViewCellStyle12)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ActivatorStackPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76384))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ActivatorStackPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395944))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ActivatorStackPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346764) <> 0)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.TextFileSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76407))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.TextFileSetPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346768))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.TextFileSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(319084))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.TextFileSetPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346772) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.TextFileSetPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346776))
        ElleFen.ControlInvoker.SplitMenu(DataGridViewCellStyle13, CType(ElleFen.IconSet.SplitMenu(346780), System.Windows.Forms.DataGridViewContentAlignment))
        ElleFen.DomainTreeConditionTable.SplitMenu(ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me), DataGridViewCellStyle13)
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76432))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(395997))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346784) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.MenuItemSetPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346788))
        ElleFen.DomainAttributeConditionTable.SplitMenu(ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(76457))
        ElleFen.ProcessSettingsConditionTable.SplitMenu(ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346792))
        ElleFen.XmlFileEventArgsConditionTable.SplitMenu(ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(365366))
        ElleFen.AssemblyOptionsConditionTable.SplitMenu(ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346796) <> 0)
        ElleFen.ActivatorDesigner.SplitMenu(ElleFen.ControlLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346800))
        ' NodeResolver serves as a container. It gets a three-integer value, an ImageLayout and
        ' five children added through FileInvoker, followed by a DockStyle, position and size. It
        ' is itself added to the form's collection near the end, with the other top-level
        ' components.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346804), ElleFen.IconSet.SplitMenu(346808), ElleFen.IconSet.SplitMenu(346812)))
        ' ImageLayout defines None 0, Tile 1, Center 2, Stretch 3 and Zoom 4. An integer of 3
        ' would select Stretch.
        ElleFen.DirectoryTree.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346816), System.Windows.Forms.ImageLayout))
        ' ImageService.SplitMenu(NodeResolver) is evaluated again on each of the five lines. The
        ' children are added in the order DeviceFactory, DriveSerializer, ActivityFactory,
        ' BitmapQueue, MemoryLoader, before any of them is configured. The form-level additions
        ' near the end use a different member, ImageService.ClearContext(Me).
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me)), ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me)), ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me)), ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me)), ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me)), ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me))
        ' DockStyle defines None 0, Top 1, Bottom 2, Left 3, Right 4 and Fill 5. An integer of 5
        ' would make this Fill.
        ElleFen.ConnectionToken.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346820), System.Windows.Forms.DockStyle))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346824), ElleFen.IconSet.SplitMenu(346828)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314388))
        ElleFen.FileConverter.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346832), ElleFen.IconSet.SplitMenu(346836)))
        ElleFen.DeviceService.SplitMenu(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346840))
        ' DeviceFactory's block mixes helper calls with direct assignments to Colors, Caption,
        ' Image, AddPage, LineColor and ResolveMenu. Those assignments resolve against the type
        ' that DeviceFactoryPartitionSettings.SplitMenu returns, so changing that return type
        ' affects these lines.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346844), System.Windows.Forms.AnchorStyles))
        ElleFen.TreeNodeSettingsConditionTable.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).Colors = ElleFen.ViewProviderPartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(346848))
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).Caption = ""
        ' This is the only Deployment call whose first argument is not
        ' NodeService.SplitMenu(74561); it uses key 317637 instead. Its result goes to
        ' AssemblyQueueConditionTable rather than MethodHelper.
        ElleFen.AssemblyQueueConditionTable.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(317637), ElleFen.IconSet.ebf(346852)))
        ' DiskInvokerPartitionSettings.nextVersion is read directly from that type. Nothing in
        ' this method connects it to the nextVersion field assigned at the top.
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).Image = ElleFen.DiskInvokerPartitionSettings.nextVersion
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346856), ElleFen.IconSet.SplitMenu(346860)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))
        ' CType to ElleFen.AspectConverter throws InvalidCastException if the returned object is
        ' not of that type. The AddPage set here belongs to AspectConverter and takes a Boolean.
        CType(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.AspectConverter).AddPage = ElleFen.IconSet.SplitMenu(346864) <> 0
        ' With no cast, AddPage resolves on the getter's declared return type and is given an
        ' Orientation. The cast on the previous line routes its Boolean to AspectConverter's
        ' AddPage instead, so removing that cast would change which member receives the Boolean.
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).AddPage = CType(ElleFen.IconSet.SplitMenu(346868), System.Windows.Forms.Orientation)
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).LineColor = ElleFen.EditorTable.SplitMenu()
        ElleFen.FileConverter.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346872), ElleFen.IconSet.SplitMenu(346876)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346880))
        ' Key 318764 is also passed to BuilderSerializer in this block, so both calls receive a
        ' NodeService value from the same key.
        ElleFen.ResourceStreamConditionTable.SplitMenu(ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318764))
        ElleFen.DeviceFactoryPartitionSettings.SplitMenu(Me).ResolveMenu = ElleFen.IconSet.SplitMenu(346884) <> 0
        ' The DriveSerializer block and the ActivityFactory block after it call the same helpers
        ' in the same order and differ only in keys. Keeping them parallel keeps the two
        ' components configured alike.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346888), System.Windows.Forms.AnchorStyles))
        ElleFen.DirectoryTree.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346892), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ' PaneOptions.SplitMenu yields a sub-object of the component. It is fetched again for each
        ' of these three lines, which pass it an integer and two three-integer values.
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346896))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346900), ElleFen.IconSet.SplitMenu(346904), ElleFen.IconSet.SplitMenu(346908)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346912), ElleFen.IconSet.SplitMenu(346916), ElleFen.IconSet.SplitMenu(346920)))
        ' FlatStyle defines Flat 0, Popup 1, Standard 2 and System 3. An integer of 2 would select
        ' Standard.
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346924), System.Windows.Forms.FlatStyle))
        ' The resource entry is looked up by a NodeService key through PathCollection, wrapped by
        ' ReferenceAttributePartitionSettings, and handed to ComponentToken. This is one of the
        ' four places that need the resource manager created at the top.
        ElleFen.ComponentToken.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318367))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346928), ElleFen.IconSet.SplitMenu(346932)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318414))
        ElleFen.FileConverter.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(346936), ElleFen.IconSet.SplitMenu(346940)))
        ElleFen.DeviceService.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346944))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346948) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(418460))
        ElleFen.FunctionManager.SplitMenu(ElleFen.DriveSerializerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(346952) <> 0)
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346956), System.Windows.Forms.AnchorStyles))
        ElleFen.DirectoryTree.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346960), System.Windows.Forms.ImageLayout))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ConfigListConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(346964))
        ElleFen.OutlineSerializerConditionTable.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346968), ElleFen.IconSet.SplitMenu(346972), ElleFen.IconSet.SplitMenu(346976)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(346980), ElleFen.IconSet.SplitMenu(346984), ElleFen.IconSet.SplitMenu(346988)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(346992), System.Windows.Forms.FlatStyle))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(318195))))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(346996), ElleFen.IconSet.SplitMenu(347000)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318230))
        ElleFen.FileConverter.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347004), ElleFen.IconSet.SplitMenu(347008)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347012))
        ElleFen.LineInvokerConditionTable.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347016) <> 0)
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(418577))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347020) <> 0)
        ' DatabaseQueue.SplitMenu, called without arguments, also feeds DeviceFactory's
        ' TreeNodeSettings and the ClientSerializer calls for AssemblyHelper and EditorAttribute.
        ' Each call site makes its own call.
        ElleFen.ClientSerializer.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ElleFen.ConnectionToken.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347024), System.Windows.Forms.DockStyle))
        ' FontStyle is a flags enum with Regular 0, Bold 1, Italic 2, Underline 4 and Strikeout 8.
        ' An integer of 3 would mean Bold Or Italic. ActionManager takes this together with the
        ' shared NodeService value and an ebf value.
        ElleFen.MethodHelper.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.ActionManager.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347028), CType(ElleFen.IconSet.SplitMenu(347032), System.Drawing.FontStyle)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.EditorTable.SplitMenu())
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347036), ElleFen.IconSet.SplitMenu(347040)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313656))
        ElleFen.FileConverter.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347044), ElleFen.IconSet.SplitMenu(347048)))
        ElleFen.DeviceService.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347052))
        ElleFen.PartitionScope.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(501574))
        ElleFen.ContextCollection.SplitMenu(ElleFen.BitmapQueuePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347056), System.Drawing.ContentAlignment))
        ' MemoryLoader gets only an anchor, a Deployment value, a Point, a NodeService value, a
        ' Size and an integer. It has no Booleans and no closing calls.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347060), System.Windows.Forms.AnchorStyles))
        ElleFen.MethodHelper.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347064)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347068), ElleFen.IconSet.SplitMenu(347072)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(318034))
        ElleFen.FileConverter.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347076), ElleFen.IconSet.SplitMenu(347080)))
        ElleFen.DeviceService.SplitMenu(ElleFen.MemoryLoaderPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347084))
        ' The ActionSerializer and ResourceFactory blocks call the same helpers in the same order.
        ' The one difference is that ResourceFactory has no AnchorStyles call.
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347088), System.Windows.Forms.AnchorStyles))
        ElleFen.GroupStack.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347092), ElleFen.IconSet.SplitMenu(347096), ElleFen.IconSet.SplitMenu(347100)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347104), ElleFen.IconSet.SplitMenu(347108), ElleFen.IconSet.SplitMenu(347112)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347116), ElleFen.IconSet.SplitMenu(347120), ElleFen.IconSet.SplitMenu(347124)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347128), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347132)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347136), ElleFen.IconSet.SplitMenu(347140), ElleFen.IconSet.SplitMenu(347144)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(317026))))
        ElleFen.FormList.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347148), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347152), ElleFen.IconSet.SplitMenu(347156)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317065))
        ElleFen.FileConverter.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347160), ElleFen.IconSet.SplitMenu(347164)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347168))
        ElleFen.StubTree.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317092))
        ' DockingPaneConverter and FormList each receive a ContentAlignment. Both are cast from
        ' IconSet integers without a range check.
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347172), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518611))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347176) <> 0)
        ElleFen.GroupStack.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347180), ElleFen.IconSet.SplitMenu(347184), ElleFen.IconSet.SplitMenu(347188)))
        ElleFen.ImageQueue.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.MemoryHelper.SplitMenu())
        ElleFen.ToolboxList.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347192), ElleFen.IconSet.SplitMenu(347196), ElleFen.IconSet.SplitMenu(347200)))
        ElleFen.RegistryType.SplitMenu(ElleFen.PaneOptions.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me)), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347204), ElleFen.IconSet.SplitMenu(347208), ElleFen.IconSet.SplitMenu(347212)))
        ElleFen.ToolboxEventArgs.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347216), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347220)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347224), ElleFen.IconSet.SplitMenu(347228), ElleFen.IconSet.SplitMenu(347232)))
        ElleFen.ComponentToken.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.ReferenceAttributePartitionSettings.SplitMenu(ElleFen.PathCollection.SplitMenu(resources, ElleFen.NodeService.SplitMenu(313937))))
        ElleFen.FormList.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347236), System.Drawing.ContentAlignment))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347240), ElleFen.IconSet.SplitMenu(347244)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(313976))
        ElleFen.FileConverter.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347248), ElleFen.IconSet.SplitMenu(347252)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347256))
        ElleFen.StubTree.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314003))
        ElleFen.DockingPaneConverter.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347260), System.Drawing.ContentAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(314016))
        ElleFen.FunctionManager.SplitMenu(ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347264) <> 0)
        ElleFen.ClientSerializer.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ' CByte accepts 0 through 255. An IconSet value of 256 or -1 would raise OverflowException
        ' here and stop the rest of the method. GraphicsUnit and FontStyle are cast from integers
        ' without a range check.
        ElleFen.MethodHelper.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), ElleFen.NodeScopeConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347268), CType(ElleFen.IconSet.SplitMenu(347272), System.Drawing.FontStyle), CType(ElleFen.IconSet.SplitMenu(347276), System.Drawing.GraphicsUnit), CByte(ElleFen.IconSet.SplitMenu(347280))))
        ElleFen.EditorConverter.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347284), ElleFen.IconSet.SplitMenu(347288), ElleFen.IconSet.SplitMenu(347292)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347296), ElleFen.IconSet.SplitMenu(347300)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518783))
        ElleFen.FileConverter.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347304), ElleFen.IconSet.SplitMenu(347308)))
        ElleFen.DeviceService.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347312))
        ElleFen.ContextCollection.SplitMenu(ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347316), System.Drawing.ContentAlignment))
        ' TemplateLayout gets only a Point, a NodeService value, a Size and an integer. It is
        ' added to the form's collection near the end.
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TemplateLayoutPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347320), ElleFen.IconSet.SplitMenu(347324)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TemplateLayoutPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(436982))
        ElleFen.FileConverter.SplitMenu(ElleFen.TemplateLayoutPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347328), ElleFen.IconSet.SplitMenu(347332)))
        ElleFen.DeviceService.SplitMenu(ElleFen.TemplateLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347336))
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347340), System.Windows.Forms.AnchorStyles))
        ElleFen.ClientSerializer.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.DatabaseQueue.SplitMenu())
        ' EditorAttribute's BorderStyle goes through ProcessConverterConditionTable, a different
        ' helper from the one used for the ReferenceOptions border.
        ElleFen.ProcessConverterConditionTable.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347344), System.Windows.Forms.BorderStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347348)))
        ElleFen.EditorConverter.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347352), ElleFen.IconSet.SplitMenu(347356), ElleFen.IconSet.SplitMenu(347360)))
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347364), ElleFen.IconSet.SplitMenu(347368)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(501250))
        ElleFen.FileConverter.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347372), ElleFen.IconSet.SplitMenu(347376)))
        ElleFen.DeviceService.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347380))
        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518812))
        ElleFen.ContextCollection.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347384), System.Drawing.ContentAlignment))
        ' ContextStack, the object passed first to every ControlScope call, gets its own settings
        ' here: three integers and a Boolean.
        ElleFen.XmlFileStream.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347388))
        ElleFen.FileStack.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347392))
        ElleFen.AssistantSet.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347396) <> 0)
        ElleFen.FunctionSite.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347400))
        ElleFen.ProjectSettingsConditionTable.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347404), System.Windows.Forms.AnchorStyles))
        ElleFen.VectorContext.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347408), ElleFen.IconSet.SplitMenu(347412), ElleFen.IconSet.SplitMenu(347416)))
        ElleFen.MethodHelper.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347420)))
        ' The integer is cast to DCF_TEXT.TIP, a type outside ElleFen. That type must stay
        ' available for this file to compile.
        ElleFen.ToolbarQueueConditionTable.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347424), DCF_TEXT.TIP))
        ' ComponentType's Boolean goes through FunctionConverter.ClearContext, a different member
        ' from the SplitMenu form used for most settings.
        ElleFen.FunctionConverter.ClearContext(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347428) <> 0)
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347432), ElleFen.IconSet.SplitMenu(347436)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518863))
        ElleFen.FileConverter.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347440), ElleFen.IconSet.SplitMenu(347444)))
        ElleFen.DeviceService.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347448))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(317810))
        ' HorizontalAlignment defines Left 0, Right 1 and Center 2. An integer of 2 would select
        ' Center.
        ElleFen.QueueFactory.ClearContext(ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347452), System.Windows.Forms.HorizontalAlignment))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.ComponentTypePartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(518884))
        ElleFen.ActionSettings.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347456), ElleFen.IconSet.SplitMenu(347460), ElleFen.IconSet.SplitMenu(347464)))
        ' TextFileLayout's FlatStyle is passed through CommandConverter.ClearContext, whereas
        ' other components use ToolboxEventArgs.SplitMenu.
        ElleFen.CommandConverter.ClearContext(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), CType(ElleFen.IconSet.SplitMenu(347468), System.Windows.Forms.FlatStyle))
        ElleFen.MethodHelper.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.Deployment.SplitMenu(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.ebf(347472)))
        ElleFen.BookmarkQueue.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347476), ElleFen.IconSet.SplitMenu(347480), ElleFen.IconSet.SplitMenu(347484)))
        ElleFen.TextFileQueue.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347488) <> 0)
        ' The item collection is taken from TextFileLayout, so that object must provide a
        ' ComboBox.ObjectCollection through TextFileService.
        Dim comboItems As System.Windows.Forms.ComboBox.ObjectCollection = ElleFen.TextFileService.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me))
        ' The Object array comes from AssistantSitePartitionSettings, called with an IconSet
        ' value. Its four slots are chosen by IconSet keys. Any slot left unset stays Nothing, and
        ' an index past the end raises IndexOutOfRangeException.
        Dim newItems As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(347492))
        newItems(ElleFen.IconSet.SplitMenu(347496)) = ElleFen.NodeService.SplitMenu(518985)
        newItems(ElleFen.IconSet.SplitMenu(347500)) = ElleFen.NodeService.SplitMenu(519034)
        newItems(ElleFen.IconSet.SplitMenu(347504)) = ElleFen.NodeService.SplitMenu(519079)
        newItems(ElleFen.IconSet.SplitMenu(347508)) = ElleFen.NodeService.SplitMenu(519130)
        ' The items are handed over in one call after the array is filled. Their order in the
        ' collection follows the slot indexes, not the order of the assignment lines.
        ElleFen.ImageTable.SplitMenu(comboItems, newItems)
        ElleFen.DeploymentEventArgs.ClearContext(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347512) <> 0)
        ElleFen.PageContext.ClearContext(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347516) <> 0)
        ElleFen.MenuItemCollection.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), New System.Drawing.Point(ElleFen.IconSet.SplitMenu(347520), ElleFen.IconSet.SplitMenu(347524)))
        ElleFen.BuilderSerializer.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(519177))
        ElleFen.FileConverter.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347528), ElleFen.IconSet.SplitMenu(347532)))
        ElleFen.DeviceService.SplitMenu(ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347536))
        ElleFen.ControlScope.SplitMenu(ElleFen.ContextStackPartitionSettings.SplitMenu(Me), ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(519196))
        ' The form is linked through ActivitySet.ClearContext to ActivityFactory, which was
        ' already added as a child of NodeResolver.
        ElleFen.ActivitySet.ClearContext(Me, ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me))
        ' SizeF is built from two IconSet.ebf results, width first. This is the only SizeF in the
        ' method.
        ElleFen.Pciture.SplitMenu(Me, New System.Drawing.SizeF(ElleFen.IconSet.ebf(347540), ElleFen.IconSet.ebf(347544)))
        ' AutoScaleMode defines None 0, Font 1, Dpi 2 and Inherit 3. An integer of 1 would select
        ' Font.
        ElleFen.PluginContext.SplitMenu(Me, CType(ElleFen.IconSet.SplitMenu(347548), System.Windows.Forms.AutoScaleMode))
        ElleFen.ServerAttribute.SplitMenu(Me, ElleFen.OptionsDesigner.SplitMenu(ElleFen.IconSet.SplitMenu(347552), ElleFen.IconSet.SplitMenu(347556), ElleFen.IconSet.SplitMenu(347560)))
        ElleFen.EditorSet.SplitMenu(Me, New System.Drawing.Size(ElleFen.IconSet.SplitMenu(347564), ElleFen.IconSet.SplitMenu(347568)))
        ' Fourteen components are added to the form-level collection in the order of these lines,
        ' with ImageService.ClearContext(Me) evaluated again on each. NodeResolver is among them
        ' and brings the five children added to it earlier. ContextStack and the grid columns are
        ' not added here.
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.EditorAttributePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.TemplateLayoutPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.ComponentTypePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.AssemblyHelperPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.TextFileLayoutPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PageListPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.AddinTablePartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.StreamLoaderPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.EmulatorCollectionPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.ActionSerializerPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.ResourceFactoryPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.NodeResolverPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me))
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.ClearContext(Me), ElleFen.PcitureOptionsPartitionSettings.SplitMenu(Me))
        ' FormBorderStyle defines None 0, FixedSingle 1, Fixed3D 2, FixedDialog 3, Sizable 4,
        ' FixedToolWindow 5 and SizableToolWindow 6. An integer of 3 would make this FixedDialog.
        ElleFen.ToolbarFactory.ClearContext(Me, CType(ElleFen.IconSet.SplitMenu(347572), System.Windows.Forms.FormBorderStyle))
        ' The form's Booleans go through PathLayout, ConfigSerializer, FunctionCollection,
        ' GroupService and OptionsSerializer. Each comes from its own IconSet key compared with
        ' zero.
        ElleFen.PathLayout.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347576) <> 0)
        ElleFen.ConfigSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347580) <> 0)
        ElleFen.FunctionCollection.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347584) <> 0)
        ElleFen.BuilderSerializer.ClearContext(Me, ElleFen.NodeService.SplitMenu(519309))
        ElleFen.GroupService.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347588) <> 0)
        ElleFen.OptionsSerializer.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347592) <> 0)
        ' FormStartPosition defines Manual 0, CenterScreen 1, WindowsDefaultLocation 2,
        ' WindowsDefaultBounds 3 and CenterParent 4. An integer of 1 would make this CenterScreen.
        ElleFen.MethodStack.ClearContext(Me, CType(ElleFen.IconSet.SplitMenu(347596), System.Windows.Forms.FormStartPosition))
        ElleFen.NodeResolver.SplitMenu(Me, ElleFen.NodeService.SplitMenu(519342))
        ' This begins the closing group that mirrors the opening calls on ReferenceOptions,
        ' NodeResolver and the form. It must stay after every configuration line above.
        ElleFen.FileTableConditionTable.SplitMenu(ElleFen.ReferenceOptionsPartitionSettings.SplitMenu(Me))
        ' NodeResolver gets a Boolean through DatabaseScope.ClearContext before
        ' OutlineSettings.ClearContext. The form receives the same pair of helpers, in the same
        ' order, in the last two lines.
        ElleFen.DatabaseScope.ClearContext(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(347600) <> 0)
        ElleFen.OutlineSettings.ClearContext(ElleFen.NodeResolverPartitionSettings.SplitMenu(Me))
        ' These last two calls act on the form itself and close the method. All child components
        ' have already been configured and added to it by this point.
        ElleFen.DatabaseScope.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347604) <> 0)
        ElleFen.OutlineSettings.SplitMenu(Me)
    End Sub
End Class
End Namespace
