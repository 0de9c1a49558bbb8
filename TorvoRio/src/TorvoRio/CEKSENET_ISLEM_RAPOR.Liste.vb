' Fills a Windows Forms report screen and its summary figures from DataSets. On load, the form
' configures its grid, fills three bound lists from three DataSets and two ComboBoxes from a
' fourth, each after a row-count check. LISTELE stores the DataSet it receives in the shared ds
' field. It then copies each table row into a new grid row, column by column, and gathers a field
' from rows whose durum matches one of four values into an ArrayList. Last, it writes four adet
' counts and four tutar amounts into eight form targets.
Imports System.Data
Namespace TorvoRio
Partial Public Class CEKSENET_ISLEM_RAPOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set at the start of LISTELE, and every later read in that method goes through this field
    ''' rather than the parameter, so whatever LISTELE was last given is what the form holds.
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' One Class1 instance is passed as the first argument to every DirectoryStack.SplitMenu and
    ''' RegistrySet.SplitMenu call in this form, so amount formatting and combo filling all go
    ''' through the same object.
    ''' </summary>
    Dim Cls As New Class1

    ''' <summary>
    ''' Does nothing unless RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN is True; otherwise it hands
    ''' SelectionLoader.doz and the form's grid to MenuQueueProjectScope.
    ''' </summary>
    Private Sub GRID_KOLON_DEGISTI(sender As Object, e As DataGridViewColumnEventArgs)
        If RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN Then ElleFen.MenuQueueProjectScope.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.MethodEditorProjectScope.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' ds must be assigned before anything else, because all reads below go through the field; the
    ''' grid call that follows runs before any row is added by the loop.
    ''' </summary>
    Private Sub LISTELE(gelenDs As DataSet)
        ds = gelenDs
        ElleFen.ConfigTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)))
        Dim liste As ArrayList = ElleFen.ContextEditor.SplitMenu()
        ' Each adet counter starts from its own IconSet lookup, and the tutar amounts are each
        ' passed to CommandSettingsPartitionSettings before first use; these are the values shown
        ' whenever the recalculation further down is skipped.
        Dim adet1 As Integer = ElleFen.IconSet.SplitMenu(193544)
        Dim adet2 As Integer = ElleFen.IconSet.SplitMenu(193548)
        Dim adet3 As Integer = ElleFen.IconSet.SplitMenu(193552)
        Dim adet4 As Integer = ElleFen.IconSet.SplitMenu(193556)
        Dim tutar1 As Decimal
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(tutar1)
        Dim tutar2 As Decimal
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(tutar2)
        Dim tutar3 As Decimal
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(tutar3)
        Dim tutar4 As Decimal
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(tutar4)
        ' Writes eight targets: the grid's count from ImageSettings, then counts and formatted
        ' amounts in matched pairs, adet1 with tutar1, adet3 with tutar3, adet2 with tutar2, adet4
        ' with tutar4. Each amount is formatted by DirectoryStack with Cls and its own lookup
        ' value. The block near the end of this method writes the same targets in the same
        ' pairing, so a change to one block must be made in both.
        ElleFen.PartitionScope.SplitMenu(ElleFen.ServerCollectionProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.SolutionSettingsProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet1))
        ElleFen.PartitionScope.SplitMenu(ElleFen.MethodLayoutProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet3))
        ElleFen.PartitionScope.SplitMenu(ElleFen.QueueHelperProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar1), ElleFen.IconSet.SplitMenu(193560))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.SolutionHelperProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar3), ElleFen.IconSet.SplitMenu(193564))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryContextProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet2))
        ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryQueueProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar2), ElleFen.IconSet.SplitMenu(193568))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.SelectionServiceProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet4))
        ElleFen.PartitionScope.SplitMenu(ElleFen.OptionsTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar4), ElleFen.IconSet.SplitMenu(193572))))
        Dim bos As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' The Then branch is empty: when the table's count equals this lookup value, LISTELE ends
        ' with only the initial summary written above, no grid rows and no recalculation.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193576)))) = ElleFen.IconSet.SplitMenu(193580) Then
        Else
            Dim dsYeni As DataSet
            ' Walks the table rows by index i; the start, the amount subtracted from the count and
            ' the step all come from IconSet lookups, so the visited range depends on those values
            ' and not on fixed bounds.
            For i As Integer = ElleFen.IconSet.SplitMenu(193592) To ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193584)))) - ElleFen.IconSet.SplitMenu(193588) Step ElleFen.IconSet.SplitMenu(193692)
                Dim durum As String
                Dim grid As DataGridView = ElleFen.MethodEditorProjectScope.SplitMenu(Me)
                ' A fresh row is obtained from the grid's row collection for each i, and satir is
                ' its index; every cell write in the inner loop targets this one row.
                Dim satir As Integer = ElleFen.StoreDictionary.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid))
                ' Walks the grid's columns by index j. The field read from table row i is chosen
                ' by a value derived from column j, so grid columns and table fields are paired
                ' through that value rather than by position.
                For j As Integer = ElleFen.IconSet.SplitMenu(193600) To ElleFen.MenuTable.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(193596) Step ElleFen.IconSet.SplitMenu(193648)
                    Dim deger As String = ElleFen.ProjectTypePartitionSettings.nextVersion
                    ' When DomainStack's comparison of the field's resolved value against Nothing
                    ' equals the lookup, deger becomes an empty string and no text conversion of
                    ' the field is attempted; otherwise deger is the field converted by Selection.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193604))), i), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), j)))), Nothing, ElleFen.IconSet.SplitMenu(193608) <> 0) = ElleFen.IconSet.SplitMenu(193612) Then
                        deger = ""
                    Else
                        deger = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193616))), i), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), j))))
                    End If
                    ' Every column first receives the plain deger; the two tests below may then
                    ' overwrite that same cell, so they must stay after this write and after deger
                    ' is computed.
                    ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), satir)), j), deger)
                    ' For the column whose derived value matches NodeService(90877), the cell is
                    ' rewritten with deger formatted by DirectoryStack through Cls, and
                    ' ControlInvoker then sets something on that grid column using a lookup value.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), j)), ElleFen.NodeService.SplitMenu(90877), ElleFen.IconSet.SplitMenu(193620) <> 0) = ElleFen.IconSet.SplitMenu(193624) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), satir)), j), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, deger, ElleFen.IconSet.SplitMenu(193628))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), j)), ElleFen.IconSet.SplitMenu(193632))
                    End If
                    ' For the column matching NodeService(90795), the cell gets deger again
                    ' unformatted, and ControlInvoker sets that column with a different lookup
                    ' value than the branch above.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), j)), ElleFen.NodeService.SplitMenu(90795), ElleFen.IconSet.SplitMenu(193636) <> 0) = ElleFen.IconSet.SplitMenu(193640) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), satir)), j), deger)
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), j)), ElleFen.IconSet.SplitMenu(193644))
                    End If
                Next
                grid = ElleFen.MenuItemEventArgsPartitionSettings.nextVersion
                durum = ElleFen.ProjectTypePartitionSettings.nextVersion
                ' durum is read from row i under the key NodeService(61000) after all columns of
                ' the row are written, so the check below sees the table value, not the grid cell.
                durum = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193652))), i), ElleFen.NodeService.SplitMenu(61000)))
                ' Four DomainStack tests are joined with Or, which in Visual Basic evaluates all
                ' four rather than stopping at the first match. If any one matches, the row's
                ' NodeService(40773) field is appended to liste once, so a row is never added
                ' twice by this test.
                If ElleFen.DomainStack.SplitMenu(durum, ElleFen.NodeService.SplitMenu(381874), ElleFen.IconSet.SplitMenu(193656) <> 0) = ElleFen.IconSet.SplitMenu(193660) Or ElleFen.DomainStack.SplitMenu(durum, ElleFen.NodeService.SplitMenu(381883), ElleFen.IconSet.SplitMenu(193664) <> 0) = ElleFen.IconSet.SplitMenu(193668) Or ElleFen.DomainStack.SplitMenu(durum, ElleFen.NodeService.SplitMenu(381892), ElleFen.IconSet.SplitMenu(193672) <> 0) = ElleFen.IconSet.SplitMenu(193676) Or ElleFen.DomainStack.SplitMenu(durum, ElleFen.NodeService.SplitMenu(381901), ElleFen.IconSet.SplitMenu(193680) <> 0) = ElleFen.IconSet.SplitMenu(193684) Then
                    ElleFen.ComponentList.SplitMenu(liste, ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193688))), i), ElleFen.NodeService.SplitMenu(40773))))
                End If
            Next
            dsYeni = ElleFen.SymbolScope.SplitMenu()
            ' The recalculation runs only when the table's count exceeds the lookup value;
            ' otherwise the eight targets below are rewritten with the initial adet and tutar
            ' values.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193696)))) > ElleFen.IconSet.SplitMenu(193700) Then
                ' Writes text built by PageInvoker from NodeService(325055) and the table's count;
                ' the block below writes the same target again from the grid's count.
                ElleFen.PartitionScope.SplitMenu(ElleFen.ServerCollectionProjectScope.SplitMenu(Me), ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(325055), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(193704)))))))
                ' All eight totals come from SelectionLoader.ToplamGetir over ds. Counts use
                ' NodeService(381910) as the first key and amounts use NodeService(382185), while
                ' the second key pairs them. For example, adet2 and tutar2 both pass
                ' NodeService(382008). Counts are converted by PcitureScope to Integer and amounts
                ' by SelectionResolver to Decimal.
                adet1 = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(381910), ElleFen.NodeService.SplitMenu(381953)))
                adet2 = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(381910), ElleFen.NodeService.SplitMenu(382008)))
                adet3 = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(381910), ElleFen.NodeService.SplitMenu(382065)))
                adet4 = ElleFen.PcitureScope.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(381910), ElleFen.NodeService.SplitMenu(382124)))
                tutar1 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(382185), ElleFen.NodeService.SplitMenu(381953)))
                tutar2 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(382185), ElleFen.NodeService.SplitMenu(382008)))
                tutar3 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(382185), ElleFen.NodeService.SplitMenu(382065)))
                tutar4 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(ds, ElleFen.NodeService.SplitMenu(382185), ElleFen.NodeService.SplitMenu(382124)))
            End If
            ' Same eight writes, in the same pairing, as the block before the row loop, now
            ' carrying either the recalculated totals or the unchanged initial values.
            ElleFen.PartitionScope.SplitMenu(ElleFen.ServerCollectionProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.SolutionSettingsProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet1))
            ElleFen.PartitionScope.SplitMenu(ElleFen.MethodLayoutProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet3))
            ElleFen.PartitionScope.SplitMenu(ElleFen.QueueHelperProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar1), ElleFen.IconSet.SplitMenu(193708))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.SolutionHelperProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar3), ElleFen.IconSet.SplitMenu(193712))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryContextProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet2))
            ElleFen.PartitionScope.SplitMenu(ElleFen.MemoryQueueProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar2), ElleFen.IconSet.SplitMenu(193716))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.SelectionServiceProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(adet4))
            ElleFen.PartitionScope.SplitMenu(ElleFen.OptionsTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cls, ElleFen.ConfigSet.SplitMenu(tutar4), ElleFen.IconSet.SplitMenu(193720))))
        End If
    End Sub

    ''' <summary>
    ''' Handles form load: sets up the form and grid, fills three bound lists and two ComboBoxes,
    ''' then applies the RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN flag to the grid.
    ''' </summary>
    Private Sub CEKSENET_ISLEM_RAPOR_Load(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.FormEfekt(Me, ElleFen.IconSet.SplitMenu(193724) <> 0)
        ' The same SelectionLoader.dor value is handed to three setup helpers, with the form, the
        ' grid, or both.
        ElleFen.ClientContextConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.MethodEditorProjectScope.SplitMenu(Me))
        ElleFen.DeviceTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.MethodEditorProjectScope.SplitMenu(Me))
        Dim satir As DataRow
        ' The DataSet from SymbolScope is replaced right away by the one BuilderSettings returns
        ' for NodeService(382226); only the second one is used.
        Dim ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(382226))
        ' satir is reset before each of the three list blocks, so a block whose count check fails
        ' never reuses the row built by an earlier block.
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        ' The list is filled only when the table's count exceeds the lookup value. The new row
        ' from ContextSet is placed into the rows by EmulatorProvider at a lookup position, and
        ' its two fields are set by DomainInfo. Then the table is bound to the target by
        ' ConnectionSet, DomainSettings and PackageStack.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193728)))) > ElleFen.IconSet.SplitMenu(193732) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193736)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193740))), satir, ElleFen.IconSet.SplitMenu(193744))
            ' The keys NodeService(8725) and NodeService(8743) set here are the same keys later
            ' passed to PackageStack and DomainSettings, so any key change must be made in both
            ' places.
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193748))), ElleFen.IconSet.SplitMenu(193752)), ElleFen.NodeService.SplitMenu(8725), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193756))), ElleFen.IconSet.SplitMenu(193760)), ElleFen.NodeService.SplitMenu(8743), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(193764)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8743))
            ElleFen.PackageStack.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me), ElleFen.NodeService.SplitMenu(8725))
        End If
        ' Repeats the ds1 pattern for a second target, with keys NodeService(26465) and
        ' NodeService(52233); the first field again gets NodeService(65362) and the second an
        ' empty string.
        Dim ds2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(382368))
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193768)))) > ElleFen.IconSet.SplitMenu(193772) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193776)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193780))), satir, ElleFen.IconSet.SplitMenu(193784))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193788))), ElleFen.IconSet.SplitMenu(193792)), ElleFen.NodeService.SplitMenu(26465), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193796))), ElleFen.IconSet.SplitMenu(193800)), ElleFen.NodeService.SplitMenu(52233), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(193804)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me), ElleFen.NodeService.SplitMenu(52233))
            ElleFen.PackageStack.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me), ElleFen.NodeService.SplitMenu(26465))
        End If
        ' Third repetition of the pattern, using keys NodeService(4257) and NodeService(4328) for
        ' the ControlConditionTable target.
        Dim ds3 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ds3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(382502))
        satir = ElleFen.DriveDesignerPartitionSettings.nextVersion
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193808)))) > ElleFen.IconSet.SplitMenu(193812) Then
            satir = ElleFen.ContextSet.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193816)))
            ElleFen.EmulatorProvider.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193820))), satir, ElleFen.IconSet.SplitMenu(193824))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193828))), ElleFen.IconSet.SplitMenu(193832)), ElleFen.NodeService.SplitMenu(4257), ElleFen.NodeService.SplitMenu(65362))
            ElleFen.DomainInfo.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193836))), ElleFen.IconSet.SplitMenu(193840)), ElleFen.NodeService.SplitMenu(4328), "")
            ElleFen.ConnectionSet.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(193844)))
            ElleFen.DomainSettings.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4328))
            ElleFen.PackageStack.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4257))
        End If
        ' One DataSet from BuilderSettings feeds both ComboBoxes below. Each combo is first passed
        ' through ReferenceToken and given an empty string through MenuLayout, and this happens
        ' even when the table is empty.
        Dim ds4 As DataSet = ElleFen.SymbolScope.SplitMenu()
        ds4 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(382642))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me)), "")
        Dim combo As ComboBox
        Dim alan As String
        ' The first combo is filled only if the table's count exceeds the lookup. RegistrySet gets
        ' Cls, the combo, ds4, the field name NodeService(90739) and two lookup flags, and
        ' GroupScopeProjectScope then stores a value derived from the combo on the form.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds4), ElleFen.IconSet.SplitMenu(193848)))) > ElleFen.IconSet.SplitMenu(193852) Then
            combo = ElleFen.ClientSettingsProjectScope.SplitMenu(Me)
            alan = ElleFen.NodeService.SplitMenu(90739)
            ElleFen.RegistrySet.SplitMenu(Cls, combo, ds4, alan, ElleFen.IconSet.SplitMenu(193856) <> 0, ElleFen.IconSet.SplitMenu(193860) <> 0)
            ElleFen.GroupScopeProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(combo))
        End If
        ' Runs whether or not the fill above happened, so the combo receives this lookup value
        ' even when empty.
        ElleFen.Line.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(193864))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me)), "")
        ' The same steps for the second combo, with the field name NodeService(90706) and
        ' ConditionConverterProjectScope storing the derived value.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds4), ElleFen.IconSet.SplitMenu(193868)))) > ElleFen.IconSet.SplitMenu(193872) Then
            combo = ElleFen.TemplateScopeProjectScope.SplitMenu(Me)
            alan = ElleFen.NodeService.SplitMenu(90706)
            ElleFen.RegistrySet.SplitMenu(Cls, combo, ds4, alan, ElleFen.IconSet.SplitMenu(193876) <> 0, ElleFen.IconSet.SplitMenu(193880) <> 0)
            ElleFen.ConditionConverterProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(combo))
        End If
        ElleFen.Line.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(193884))
        ' The flag is turned into 1 or 0 before the comparison with the lookup. When it matches,
        ' ConditionScope applies nodeCount to the grid and the flag is reassigned, which changes
        ' whether GRID_KOLON_DEGISTI acts on later calls.
        If If(RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN, 1, 0) = ElleFen.IconSet.SplitMenu(193888) Then
            ElleFen.ConditionScope.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me), ElleFen.ConditionScope.nodeCount)
            RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(193892) <> 0
        End If
    End Sub

End Class
End Namespace
