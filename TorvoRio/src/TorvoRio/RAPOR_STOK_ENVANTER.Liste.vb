' Copies one table of a DataSet into the form's DataGridView cell by cell, reformats and flags
' particular columns, then computes nine column totals and shows them in nine form members.
' SplitMenu is the single entry point: it keeps the DataSet in bed, writes the nine totals once as
' zero placeholders, walks every source row and column, and finally rewrites the same nine members
' with the computed sums. The field bec does all number formatting, both inside the grid and for
' the totals. The grid is reached through ViewHelperProjectScope.SplitMenu(Me) each time it is
' needed, not through a stored field.
Namespace TorvoRio
    Partial Public Class RAPOR_STOK_ENVANTER
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Declared here but never read or written inside SplitMenu.
        ''' </summary>
        Private nextVersion As System.ComponentModel.IContainer
        ''' <summary>
        ''' The formatter instance passed to every DirectoryStack.SplitMenu call in this class. The
        ''' grid cells and the total labels therefore share one formatting path, and changing it
        ''' changes both.
        ''' </summary>
        Private bec As New Class1
        ''' <summary>
        ''' Holds the DataSet from the last SplitMenu call. The row loop reads through this field,
        ''' while the total step further down reads through the parameter e. Both refer to the same
        ''' object during a call.
        ''' </summary>
        Private bed As DataSet

        ''' <summary>
        ''' Fills the grid and the totals from e in one pass. It is not re-entrant with respect to
        ''' bed: a second call replaces the DataSet that the loops read. Every grid write and style
        ''' change runs on the calling thread, so callers on a worker thread need to marshal to the
        ''' UI thread first.
        ''' </summary>
        Private Sub SplitMenu(e As DataSet)
            bed = e
            ' Each of the nine Decimal totals is declared and handed to the same helper before any
            ' data is read. The placeholder values written just below therefore come from these
            ' variables, not from the data.
            Dim toplam1 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam1)
            Dim toplam2 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam2)
            Dim toplam3 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam3)
            Dim toplam4 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam4)
            Dim toplam5 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam5)
            Dim toplam6 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam6)
            Dim toplam7 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam7)
            Dim toplam8 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam8)
            Dim toplam9 As Decimal
            ElleFen.CommandSettingsPartitionSettings.SplitMenu(toplam9)
            ' Runs a helper on the grid obtained from the form. This happens before any rows are
            ' added, so the loop that follows starts from whatever state this step leaves.
            ElleFen.ConfigTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)))
            ' Writes a value derived from the grid into the ToolbarFactoryProjectScope member. The
            ' same statement is repeated after the rows are added and again before the final
            ' totals, so that member is refreshed at each stage.
            ElleFen.PartitionScope.SplitMenu(ElleFen.ToolbarFactoryProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)))))
            ' Shows toplam1, formatted by bec, in the DeploymentTypeProjectScope member before any
            ' data is processed. The next eight lines do the same for the other totals, so the
            ' totals area shows formatted placeholders while the grid fills.
            ElleFen.PartitionScope.SplitMenu(ElleFen.DeploymentTypeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam1), ElleFen.IconSet.SplitMenu(227780))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DockingPaneTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam2), ElleFen.IconSet.SplitMenu(227784))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.WindowManagerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam3), ElleFen.IconSet.SplitMenu(227788))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.OutlineManagerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam4), ElleFen.IconSet.SplitMenu(227792))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DialogSiteProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam5), ElleFen.IconSet.SplitMenu(227796))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PcitureTableProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam6), ElleFen.IconSet.SplitMenu(227800))))
            ' The eighth total goes to FunctionInfoProjectScope and the seventh, on the next line,
            ' to PartitionListProjectScope. The final block near the end uses the same pairing, so
            ' keep both blocks matched if either one changes.
            ElleFen.PartitionScope.SplitMenu(ElleFen.FunctionInfoProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam8), ElleFen.IconSet.SplitMenu(227804))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PartitionListProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam7), ElleFen.IconSet.SplitMenu(227808))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PathDesignerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam9), ElleFen.IconSet.SplitMenu(227812))))
            ' Reads the row count of one table of bed and subtracts a constant to get sonSatir,
            ' the last row index the outer loop visits. If the subtracted value exceeds the count,
            ' as with an empty table, the loop body never runs.
            Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bed), ElleFen.IconSet.SplitMenu(227816)))) - ElleFen.IconSet.SplitMenu(227820)
            ' Outer loop over the source rows. Each pass appends one grid row, so the grid ends up
            ' with one row per visited source row.
            For satir As Integer = ElleFen.IconSet.SplitMenu(227824) To sonSatir Step ElleFen.IconSet.SplitMenu(228056)
                Dim grid As DataGridView = ElleFen.ViewHelperProjectScope.SplitMenu(Me)
                ' The helper called on the grid's row collection returns yeniSatir, the index of
                ' the row this pass writes into. Every CommandList write below targets yeniSatir,
                ' while the highlighting lines target satir.
                Dim yeniSatir As Integer = ElleFen.StoreDictionary.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid))
                ' sonKolon is derived from the grid's column collection, not from the source
                ' table. The inner loop is therefore driven by the grid's columns, and each grid
                ' column's name is used to look up the source value.
                Dim sonKolon As Integer = ElleFen.MenuTable.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(227828)
                For kolon As Integer = ElleFen.IconSet.SplitMenu(227832) To sonKolon Step ElleFen.IconSet.SplitMenu(228052)
                    ' deger starts from a shared field value. One branch of the If below then
                    ' overwrites it, so this start value is never the one written to the cell.
                    Dim deger As String = ElleFen.ProjectTypePartitionSettings.nextVersion
                    ' Compares the source cell, found by satir and the current grid column's name,
                    ' against Nothing. When the comparison result matches the constant on the
                    ' right, the cell is treated as absent and the grid receives empty text
                    ' instead of a converted value.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bed), ElleFen.IconSet.SplitMenu(227836))), satir), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)))), Nothing, ElleFen.IconSet.SplitMenu(227840) <> 0) = ElleFen.IconSet.SplitMenu(227844) Then
                        deger = ""
                    Else
                        ' Converts the source cell at row satir, looked up by the grid column's
                        ' name, to text for the grid.
                        deger = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bed), ElleFen.IconSet.SplitMenu(227848))), satir), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon))))
                    End If
                    ' Writes the raw text first. The column-specific blocks below may then
                    ' overwrite the same cell, so the last block that matches the column name
                    ' decides what the cell shows.
                    ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), deger)
                    ' When the grid column's name matches the first named column, the cell text is
                    ' reformatted through bec. That column's cell can also be highlighted,
                    ' depending on two user settings.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(50214), ElleFen.IconSet.SplitMenu(227852) <> 0) = ElleFen.IconSet.SplitMenu(227856) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227860))))
                        ' When the STOK_BITEN_STOKLARI_VURGULA setting is on and the cell's value
                        ' converts to a number equal to the constant, a style is applied to that
                        ' cell. Because VB's And evaluates both sides, the conversion runs even
                        ' when the setting is off.
                        If ElleFen.SelectionLoader.dog.STOK_BITEN_STOKLARI_VURGULA And ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), satir)), kolon))) = ElleFen.IconSet.ebf(227864) Then ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.DialogSet.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), satir)), kolon)), ElleFen.OptionsAttributeProjectScope.SplitMenu())
                        ' A second, separate rule: when STOK_EKSI_STOKLARI_VURGULA is on and the
                        ' value is below the constant, a different style is applied. A value can
                        ' satisfy both rules, in which case this later style is the one left on
                        ' the cell.
                        If ElleFen.SelectionLoader.dog.STOK_EKSI_STOKLARI_VURGULA And ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), satir)), kolon))) < ElleFen.IconSet.ebf(227868) Then ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.DialogSet.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), satir)), kolon)), ElleFen.SelectionContext.SplitMenu())
                    End If
                    ' Each of the following blocks has the same shape. If the column name matches,
                    ' the text is reformatted through bec with that block's own argument, and a
                    ' property of the grid column is set. Each named column can therefore use its
                    ' own display format.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101308), ElleFen.IconSet.SplitMenu(227872) <> 0) = ElleFen.IconSet.SplitMenu(227876) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227880))))
                        ' Changes a property of the grid column, not the cell. It runs again for
                        ' every row, so after the first row it only repeats the same setting.
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227884))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101344), ElleFen.IconSet.SplitMenu(227888) <> 0) = ElleFen.IconSet.SplitMenu(227892) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227896))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227900))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(70181), ElleFen.IconSet.SplitMenu(227904) <> 0) = ElleFen.IconSet.SplitMenu(227908) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227912))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227916))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101323), ElleFen.IconSet.SplitMenu(227920) <> 0) = ElleFen.IconSet.SplitMenu(227924) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227928))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227932))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101359), ElleFen.IconSet.SplitMenu(227936) <> 0) = ElleFen.IconSet.SplitMenu(227940) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227944))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227948))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101382), ElleFen.IconSet.SplitMenu(227952) <> 0) = ElleFen.IconSet.SplitMenu(227956) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227960))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227964))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101409), ElleFen.IconSet.SplitMenu(227968) <> 0) = ElleFen.IconSet.SplitMenu(227972) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227976))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227980))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101444), ElleFen.IconSet.SplitMenu(227984) <> 0) = ElleFen.IconSet.SplitMenu(227988) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(227992))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(227996))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(101471), ElleFen.IconSet.SplitMenu(228000) <> 0) = ElleFen.IconSet.SplitMenu(228004) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, deger, ElleFen.IconSet.SplitMenu(228008))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), kolon)), ElleFen.IconSet.SplitMenu(228012))
                    End If
                    ' For this one named column, the text is not formatted numerically. It is
                    ' normalized and compared with two constants and, on a match, replaced with
                    ' one of two fixed strings. A value matching neither keeps the text written
                    ' earlier.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), kolon)), ElleFen.NodeService.SplitMenu(75923), ElleFen.IconSet.SplitMenu(228016) <> 0) = ElleFen.IconSet.SplitMenu(228020) Then
                        ' The comparison uses the normalized form of deger. The text written to
                        ' the cell is a fixed string, not deger itself.
                        If ElleFen.PluginStream.SplitMenu(ElleFen.MenuStack.SplitMenu(deger)) = ElleFen.IconSet.ebg(228024) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeService.SplitMenu(315123))
                        If ElleFen.PluginStream.SplitMenu(ElleFen.MenuStack.SplitMenu(deger)) = ElleFen.IconSet.ebg(228032) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), kolon), ElleFen.NodeService.SplitMenu(315112))
                    End If
                    ' Looks up the source row's value in the same named column, whatever the
                    ' current grid column is. On a match, it styles the whole grid row at satir,
                    ' so the row-level style is applied once for every column of a matching row.
                    If ElleFen.PluginStream.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bed), ElleFen.IconSet.SplitMenu(228040))), satir), ElleFen.NodeService.SplitMenu(75923)))) = ElleFen.IconSet.ebg(228044) Then ElleFen.ConfigLoaderConditionTable.SplitMenu(ElleFen.StubManagerConditionTable.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), satir)), ElleFen.TextFileSiteConditionTable.SplitMenu())
                Next
                ' Only resets the local variable, since the next pass fetches the grid again from
                ' the form. The grid's contents are not affected.
                grid = ElleFen.MenuItemEventArgsPartitionSettings.nextVersion
            Next
            ' The totals are computed only when the table of e holds more rows than the constant.
            ' Otherwise all nine variables keep the placeholder values set at the start, and those
            ' are shown again below.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(228060)))) > ElleFen.IconSet.SplitMenu(228064) Then
                ElleFen.PartitionScope.SplitMenu(ElleFen.ToolbarFactoryProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)))))
                ' Each total comes from SelectionLoader.ToplamGetir over the DataSet, using one
                ' named column and an empty third argument, then converted to Decimal. The nine
                ' column names differ, so toplam1 to toplam9 each sum a different column.
                toplam1 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(404864), ""))
                toplam2 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(404889), ""))
                toplam3 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(404914), ""))
                toplam4 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(404945), ""))
                toplam5 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(404978), ""))
                toplam6 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(405011), ""))
                toplam7 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(405048), ""))
                toplam8 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(405085), ""))
                toplam9 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(e, ElleFen.NodeService.SplitMenu(405130), ""))
            End If
            ' Refreshes the ToolbarFactoryProjectScope member a final time from the filled grid,
            ' so it reflects the rows now present.
            ElleFen.PartitionScope.SplitMenu(ElleFen.ToolbarFactoryProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)))))
            ' Writes the final formatted totals into the same nine members that received
            ' placeholders at the start. The format arguments passed to bec here are separate
            ' constants from the earlier ones, so these two blocks can format differently.
            ElleFen.PartitionScope.SplitMenu(ElleFen.DeploymentTypeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam1), ElleFen.IconSet.SplitMenu(228068))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DockingPaneTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam2), ElleFen.IconSet.SplitMenu(228072))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.WindowManagerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam3), ElleFen.IconSet.SplitMenu(228076))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.OutlineManagerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam4), ElleFen.IconSet.SplitMenu(228080))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DialogSiteProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam5), ElleFen.IconSet.SplitMenu(228084))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PcitureTableProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam6), ElleFen.IconSet.SplitMenu(228088))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.FunctionInfoProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam8), ElleFen.IconSet.SplitMenu(228092))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PartitionListProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam7), ElleFen.IconSet.SplitMenu(228096))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.PathDesignerProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bec, ElleFen.ConfigSet.SplitMenu(toplam9), ElleFen.IconSet.SplitMenu(228100))))
            ' A final helper call on the grid once all rows, styles and totals have been written.
            ' This is the last step of the method.
            ElleFen.DomainType.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))
        End Sub
    End Class
End Namespace
