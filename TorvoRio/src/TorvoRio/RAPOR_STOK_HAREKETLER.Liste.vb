' Fills the form's DataGridView with a stock movement listing taken from a DataSet and shows eight
' column totals in controls on the form. Listele is the single entry point. It first clears the
' totals to their starting values, then copies the DataSet's rows into the grid one cell at a
' time. While copying, it reformats and aligns cells of specific named columns through the shared
' rapor formatter and replaces coded values in two columns with display text. It then recomputes
' the eight totals with ToplamGetir and writes them back through the same formatter.
Namespace TorvoRio
Partial Public Class RAPOR_STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared formatter instance. Every total and every reformatted cell passes through it,
    ''' together with a Class1.FORMATLAMATIPI member that selects how the value is rendered as text.
    ''' </summary>
    Dim rapor As New Class1
    ''' <summary>
    ''' Set only in the non-empty branch of Listele, so it keeps referring to the last DataSet that
    ''' was actually listed after Listele returns.
    ''' </summary>
    Dim oku_stk As DataSet

    Private Sub Listele(ByVal e As DataSet)
        Dim STK As DataSet = ElleFen.SymbolScope.SplitMenu()
        ElleFen.ConfigTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)))
        ' Each of the eight totals goes through the same call right after its declaration, giving
        ' all of them a defined starting value. The header controls are written from these values
        ' before any data is read.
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

        '--------------------------------------------TOPLAMLAR------------------------------------------------

        ElleFen.PartitionScope.SplitMenu(ElleFen.EditorTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam1), CType(ElleFen.IconSet.SplitMenu(232668), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskQueueProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam2), CType(ElleFen.IconSet.SplitMenu(232672), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ConditionTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam3), CType(ElleFen.IconSet.SplitMenu(232676), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceDictionaryProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam4), CType(ElleFen.IconSet.SplitMenu(232680), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEditorProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam5), CType(ElleFen.IconSet.SplitMenu(232684), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ImageScopeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam6), CType(ElleFen.IconSet.SplitMenu(232688), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivityProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam7), CType(ElleFen.IconSet.SplitMenu(232692), Class1.FORMATLAMATIPI))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.AssistantCollectionProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam8), CType(ElleFen.IconSet.SplitMenu(232696), Class1.FORMATLAMATIPI))))

        '------------------------------------------------------------------------------------------------

        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(e), ElleFen.IconSet.SplitMenu(232700)))) = ElleFen.IconSet.SplitMenu(232704) Then
        Else
            ' From here on STK and e are the same DataSet, so every table and cell read below
            ' comes from the caller's data.
            STK = e
            ' Kept at form level so the listed data is still reachable once this method ends.
            oku_stk = e
            Dim sonSatir As Integer = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(STK), ElleFen.IconSet.SplitMenu(232708)))) - ElleFen.IconSet.SplitMenu(232712)
            ' One pass per source row. Each pass appends exactly one grid row and fills it column
            ' by column.
            For Satir As Integer = ElleFen.IconSet.SplitMenu(232716) To sonSatir Step ElleFen.IconSet.SplitMenu(232980)
                Dim grid As DataGridView = ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)
                ' Index of the row just appended to the grid. All cell writes for this source row
                ' go through this index rather than through Satir, so the two can differ if the
                ' grid already held rows.
                Dim yeniSatir As Integer = ElleFen.StoreDictionary.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid))
                ' Column bound comes from the grid's column collection, not from the DataSet's
                ' columns. The same Sutun index is used to read the source cell and to write the
                ' grid cell.
                Dim sonSutun As Integer = ElleFen.MenuTable.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(232720)
                ' Inner pass over every grid column. The per-column blocks below each run for
                ' every cell, and each one decides on its own whether the current column is the
                ' one it handles.
                For Sutun As Integer = ElleFen.IconSet.SplitMenu(232724) To sonSutun Step ElleFen.IconSet.SplitMenu(232976)
                    ' Reset for each cell, so text from the previous column never carries over.
                    Dim ds_text As String = ElleFen.ProjectTypePartitionSettings.nextVersion
                    ' Reads the source cell at row Satir, in the column named like grid column
                    ' Sutun, and tests it. When the test holds, the cell is shown as blank instead
                    ' of being converted.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(STK), ElleFen.IconSet.SplitMenu(232728))), Satir), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)))), Nothing, ElleFen.IconSet.SplitMenu(232732) <> 0) = ElleFen.IconSet.SplitMenu(232736) Then
                        ds_text = ""
                    Else
                        ' Same cell lookup as the test above. Here the value is turned into text.
                        ds_text = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(STK), ElleFen.IconSet.SplitMenu(232740))), Satir), ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun))))
                    End If
                    ' Writes the raw text first. Every formatting block below overwrites this cell
                    ' only when its own column test matches, so unmatched columns keep exactly
                    ' this text.
                    ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ds_text)
                    ' First of ten name checks. When the current grid column has this name, the
                    ' cell is rewritten with ds_text formatted by rapor using one FORMATLAMATIPI
                    ' member, and the column's alignment is set. The checks are separate Ifs, not
                    ' ElseIf, so if two names matched, the later block's result would win.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78174), ElleFen.IconSet.SplitMenu(232744) <> 0) = ElleFen.IconSet.SplitMenu(232748) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232752), Class1.FORMATLAMATIPI))))
                        ' This sets a column-level style, but it sits inside the row loop, so the
                        ' same alignment is applied again for every row.
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232756), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name, with its own format type and alignment
                    ' constant.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78276), ElleFen.IconSet.SplitMenu(232760) <> 0) = ElleFen.IconSet.SplitMenu(232764) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232768), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232772), DataGridViewContentAlignment))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78376), ElleFen.IconSet.SplitMenu(232776) <> 0) = ElleFen.IconSet.SplitMenu(232780) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232784), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232788), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78325), ElleFen.IconSet.SplitMenu(232792) <> 0) = ElleFen.IconSet.SplitMenu(232796) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232800), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232804), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78431), ElleFen.IconSet.SplitMenu(232808) <> 0) = ElleFen.IconSet.SplitMenu(232812) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232816), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232820), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78225), ElleFen.IconSet.SplitMenu(232824) <> 0) = ElleFen.IconSet.SplitMenu(232828) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232832), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232836), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78488), ElleFen.IconSet.SplitMenu(232840) <> 0) = ElleFen.IconSet.SplitMenu(232844) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232848), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232852), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78549), ElleFen.IconSet.SplitMenu(232856) <> 0) = ElleFen.IconSet.SplitMenu(232860) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232864), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232868), DataGridViewContentAlignment))
                    End If
                    ' Same pattern for another column name.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78700), ElleFen.IconSet.SplitMenu(232872) <> 0) = ElleFen.IconSet.SplitMenu(232876) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232880), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232884), DataGridViewContentAlignment))
                    End If
                    ' Last of the formatted columns. After it, the remaining blocks map coded
                    ' values instead of formatting numbers.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78755), ElleFen.IconSet.SplitMenu(232888) <> 0) = ElleFen.IconSet.SplitMenu(232892) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeInfo.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ds_text, CType(ElleFen.IconSet.SplitMenu(232896), Class1.FORMATLAMATIPI))))
                        ElleFen.ControlInvoker.SplitMenu(ElleFen.DirectorySet.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(grid), Sutun)), CType(ElleFen.IconSet.SplitMenu(232900), DataGridViewContentAlignment))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(78990), ElleFen.IconSet.SplitMenu(232904) <> 0) = ElleFen.IconSet.SplitMenu(232908) Then
                        ' Each mapping line is an independent single-line If. At most one fires as
                        ' long as the five compared strings are distinct.
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(68824), ElleFen.IconSet.SplitMenu(232912) <> 0) = ElleFen.IconSet.SplitMenu(232916) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(407045))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(145155), ElleFen.IconSet.SplitMenu(232920) <> 0) = ElleFen.IconSet.SplitMenu(232924) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(407062))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(145158), ElleFen.IconSet.SplitMenu(232928) <> 0) = ElleFen.IconSet.SplitMenu(232932) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(407079))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(145161), ElleFen.IconSet.SplitMenu(232936) <> 0) = ElleFen.IconSet.SplitMenu(232940) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(407096))
                        ' Last of this column's mappings. The comparison key is recomputed from
                        ' ds_text on each line, so the earlier lines never change what later ones
                        ' see.
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(145164), ElleFen.IconSet.SplitMenu(232944) <> 0) = ElleFen.IconSet.SplitMenu(232948) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(407113))
                    End If
                    If ElleFen.DomainStack.SplitMenu(ElleFen.PageAttribute.SplitMenu(ElleFen.MenuInfo.SplitMenu(ElleFen.OutlineOptions.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)), Sutun)), ElleFen.NodeService.SplitMenu(79037), ElleFen.IconSet.SplitMenu(232952) <> 0) = ElleFen.IconSet.SplitMenu(232956) Then
                        ' Cell is replaced only on a match; otherwise it keeps the raw text.
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(68824), ElleFen.IconSet.SplitMenu(232960) <> 0) = ElleFen.IconSet.SplitMenu(232964) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(345949))
                        ' Second mapping for this column, tested independently of the one above.
                        If ElleFen.DomainStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ds_text), ElleFen.NodeService.SplitMenu(8740), ElleFen.IconSet.SplitMenu(232968) <> 0) = ElleFen.IconSet.SplitMenu(232972) Then ElleFen.CommandList.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(grid), yeniSatir)), Sutun), ElleFen.NodeService.SplitMenu(345958))
                    End If
                Next
                grid = ElleFen.MenuItemEventArgsPartitionSettings.nextVersion
            Next
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(STK), ElleFen.IconSet.SplitMenu(232984)))) > ElleFen.IconSet.SplitMenu(232988) Then
                ' ToplamGetir receives the whole STK DataSet, a column key and an empty string,
                ' and its result is passed through SelectionResolver into a Decimal. Each of the
                ' eight totals uses its own column key.
                toplam1 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407130), ""))
                toplam2 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407201), ""))
                toplam3 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407274), ""))
                ' Same computation for the fourth total, with its own column key.
                toplam4 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407339), ""))
                toplam5 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407406), ""))
                toplam6 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407471), ""))
                toplam7 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407538), ""))
                ' Last total, with its own column key.
                toplam8 = ElleFen.SelectionResolver.SplitMenu(ElleFen.SelectionLoader.ToplamGetir(STK, ElleFen.NodeService.SplitMenu(407599), ""))
            End If
            ' Writes a value derived from the grid's row collection into a form control, after all
            ' rows have been added.
            ElleFen.PartitionScope.SplitMenu(ElleFen.PluginSerializerProjectScope.SplitMenu(Me), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me)))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam1), CType(ElleFen.IconSet.SplitMenu(232992), Class1.FORMATLAMATIPI))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskQueueProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam2), CType(ElleFen.IconSet.SplitMenu(232996), Class1.FORMATLAMATIPI))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.ConditionTokenProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam3), CType(ElleFen.IconSet.SplitMenu(233000), Class1.FORMATLAMATIPI))))
            ' Writes the fourth total into its control through the same formatter call.
            ElleFen.PartitionScope.SplitMenu(ElleFen.DeviceDictionaryProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam4), CType(ElleFen.IconSet.SplitMenu(233004), Class1.FORMATLAMATIPI))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.DiskEditorProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam5), CType(ElleFen.IconSet.SplitMenu(233008), Class1.FORMATLAMATIPI))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.ImageScopeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam6), CType(ElleFen.IconSet.SplitMenu(233012), Class1.FORMATLAMATIPI))))
            ElleFen.PartitionScope.SplitMenu(ElleFen.ActivityProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam7), CType(ElleFen.IconSet.SplitMenu(233016), Class1.FORMATLAMATIPI))))
            ' Writes the eighth and last total into its control.
            ElleFen.PartitionScope.SplitMenu(ElleFen.AssistantCollectionProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(rapor, ElleFen.ConfigSet.SplitMenu(toplam8), CType(ElleFen.IconSet.SplitMenu(233020), Class1.FORMATLAMATIPI))))
            ' Final call on the grid once its rows and the totals have been set. It is the last
            ' step of the non-empty branch only.
            ElleFen.DomainType.SplitMenu(ElleFen.XmlFileProviderProjectScope.SplitMenu(Me))
        End If
    End Sub

End Class
End Namespace
