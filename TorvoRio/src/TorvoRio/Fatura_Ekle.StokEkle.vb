Namespace TorvoRio
Partial Public Class Fatura_Ekle
    Inherits System.Windows.Forms.Form

#Region " STOK KARTINI EKLE "
    Public Sub STOK_KARTINI_EKLE(ByVal STOK_IDX As Long)
        Dim TEMP_KUR_SAYISI As Integer = ElleFen.IconSet.SplitMenu(313240)
        Dim TmpDataSet As DataSet = ElleFen.SymbolScope.SplitMenu()

        TmpDataSet = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(417987), ElleFen.DeviceResolver.SplitMenu(STOK_IDX)))
        Dim SATIR As DataGridViewRow
        Dim HUCRE_1, HUCRE_2, HUCRE_3, HUCRE_4, HUCRE_5 As DataGridViewTextBoxCell
        Dim BIRIM_HUCRESI As DataGridViewComboBoxCell
        Dim HUCRE_6, HUCRE_7, HUCRE_8, HUCRE_9, HUCRE_10, HUCRE_11, HUCRE_12 As DataGridViewTextBoxCell
        Dim TEMP_STR As String
        Dim TmpRow As DataRow
        Dim TUTAR As Decimal

        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313244)))) = ElleFen.IconSet.SplitMenu(313248), 1, 0) = ElleFen.IconSet.SplitMenu(313252) Then
        Else
            SATIR = ElleFen.IconStack.SplitMenu()
            ElleFen.NetworkEventArgs.SplitMenu(SATIR, CType(ElleFen.IconSet.SplitMenu(313256), DataGridViewTriState))
            ElleFen.ConditionSite.SplitMenu(SATIR, ElleFen.IconSet.SplitMenu(313260))
            HUCRE_1 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_2 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_3 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_4 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_5 = ElleFen.SelectionFactory.SplitMenu()
            BIRIM_HUCRESI = ElleFen.ConditionInvoker.SplitMenu()
            HUCRE_6 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_7 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_8 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_9 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_10 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_11 = ElleFen.SelectionFactory.SplitMenu()
            HUCRE_12 = ElleFen.SelectionFactory.SplitMenu()

            ElleFen.AddinTree.SplitMenu(BIRIM_HUCRESI, CType(ElleFen.IconSet.SplitMenu(313264), DataGridViewComboBoxDisplayStyle))
            ElleFen.PaneDictionary.SplitMenu(BIRIM_HUCRESI, CType(ElleFen.IconSet.SplitMenu(313268), FlatStyle))
            TEMP_STR = ElleFen.ProjectTypePartitionSettings.nextVersion
            TmpRow = ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313272))), ElleFen.IconSet.SplitMenu(313276))
            ElleFen.CommandList.SplitMenu(HUCRE_1, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(16251))))
            ElleFen.CommandList.SplitMenu(HUCRE_3, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(50159))))
            ElleFen.CommandList.SplitMenu(HUCRE_4, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(50178))))
            ElleFen.CommandList.SplitMenu(HUCRE_5, ElleFen.NodeService.SplitMenu(68824))

            If (CLng(ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313280))), ElleFen.IconSet.SplitMenu(313284)), ElleFen.NodeService.SplitMenu(75536))), "", ElleFen.IconSet.SplitMenu(313288) <> 0)) And &HFFFFFFFFL) > (CLng(ElleFen.IconSet.SplitMenu(313292)) And &HFFFFFFFFL) Then
                Dim IDX_1 As Integer = ElleFen.MenuItemContext.SplitMenu(ElleFen.LineFactory.SplitMenu(BIRIM_HUCRESI), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(75536))))
            End If
            If (CLng(ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313296))), ElleFen.IconSet.SplitMenu(313300)), ElleFen.NodeService.SplitMenu(75557))), "", ElleFen.IconSet.SplitMenu(313304) <> 0)) And &HFFFFFFFFL) > (CLng(ElleFen.IconSet.SplitMenu(313308)) And &HFFFFFFFFL) Then
                Dim IDX_2 As Integer = ElleFen.MenuItemContext.SplitMenu(ElleFen.LineFactory.SplitMenu(BIRIM_HUCRESI), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(75557))))
            End If

            If BIRIM_HUCRESI.Items.Count > 0 Then
                ElleFen.CommandList.SplitMenu(BIRIM_HUCRESI, ElleFen.NodeInfo.SplitMenu(ElleFen.OptionsListPartitionSettings.SplitMenu(ElleFen.LineFactory.SplitMenu(BIRIM_HUCRESI), ElleFen.IconSet.SplitMenu(313312))))
            End If
            ElleFen.CommandList.SplitMenu(HUCRE_7, ElleFen.NodeService.SplitMenu(8740))
            ElleFen.CommandList.SplitMenu(HUCRE_10, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ElleFen.NodeService.SplitMenu(75710))))
            ElleFen.CommandList.SplitMenu(HUCRE_6, ElleFen.MenuType.SplitMenu(ElleFen.PcitureQueue.SplitMenu(TmpRow, ctj)))

            If ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313316) Then
                If ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313320))), ElleFen.IconSet.SplitMenu(313324)), ctk), ElleFen.NodeService.SplitMenu(309437), ElleFen.IconSet.SplitMenu(313328) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313332))), ElleFen.IconSet.SplitMenu(313336)), ctk), ElleFen.NodeService.SplitMenu(491556), ElleFen.IconSet.SplitMenu(313340) <> 0))) Then
                    ElleFen.CommandList.SplitMenu(HUCRE_6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)))
                ElseIf ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313344))), ElleFen.IconSet.SplitMenu(313348)), ctk), ElleFen.NodeService.SplitMenu(309426), ElleFen.IconSet.SplitMenu(313352) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313356))), ElleFen.IconSet.SplitMenu(313360)), ctk), ElleFen.NodeService.SplitMenu(491567), ElleFen.IconSet.SplitMenu(313364) <> 0))) Then
                    ElleFen.CommandList.SplitMenu(HUCRE_6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)) / ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.IconSet.SplitMenu(313368), ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_10), ElleFen.IconSet.SplitMenu(313372)))))
                End If
            ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313376) Then
                If ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313380))), ElleFen.IconSet.SplitMenu(313384)), ctk), ElleFen.NodeService.SplitMenu(309437), ElleFen.IconSet.SplitMenu(313388) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313392))), ElleFen.IconSet.SplitMenu(313396)), ctk), ElleFen.NodeService.SplitMenu(491556), ElleFen.IconSet.SplitMenu(313400) <> 0))) Then
                    ElleFen.CommandList.SplitMenu(HUCRE_6, ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6), ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6), ElleFen.IconSet.SplitMenu(313404)), ElleFen.DiskManager.SplitMenu(HUCRE_10))))))
                ElseIf ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313408))), ElleFen.IconSet.SplitMenu(313412)), ctk), ElleFen.NodeService.SplitMenu(309426), ElleFen.IconSet.SplitMenu(313416) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313420))), ElleFen.IconSet.SplitMenu(313424)), ctk), ElleFen.NodeService.SplitMenu(491567), ElleFen.IconSet.SplitMenu(313428) <> 0))) Then
                    ElleFen.CommandList.SplitMenu(HUCRE_6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)))
                End If
            End If

            ElleFen.CommandSettingsPartitionSettings.SplitMenu(TUTAR)
            If ElleFen.ActivatorContext.SplitMenu(ElleFen.MethodType.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313432) Then
                ElleFen.PathSet.SplitMenu(TUTAR, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)) - ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_7)))
            ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.MethodType.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313436) Then
                ElleFen.PathSet.SplitMenu(TUTAR, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)) - ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6), ElleFen.IconSet.SplitMenu(313440)), ElleFen.DiskManager.SplitMenu(HUCRE_7))))
            End If
            ElleFen.CommandList.SplitMenu(HUCRE_8, TUTAR)
            ElleFen.CommandList.SplitMenu(HUCRE_9, ElleFen.ProcessInvoker.SplitMenu(TUTAR) * ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_5)))

            If ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313444) Then
                ElleFen.CommandList.SplitMenu(HUCRE_11, ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_9), ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_9), ElleFen.IconSet.SplitMenu(313448)), ElleFen.DiskManager.SplitMenu(HUCRE_10))))))
            ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313452) Then
                ElleFen.CommandList.SplitMenu(HUCRE_11, ElleFen.MenuType.SplitMenu(ElleFen.GroupTokenPartitionSettings.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_9), ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_9)) / ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.IconSet.SplitMenu(313456), ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_10), ElleFen.IconSet.SplitMenu(313460)))))))
            End If
            ElleFen.CommandList.SplitMenu(HUCRE_12, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_6)) * ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE_5)))
            ElleFen.CommandList.SplitMenu(HUCRE_2, ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) + ElleFen.IconSet.SplitMenu(313464))

            Dim HUCRE_IDX_1 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_1)
            Dim HUCRE_IDX_2 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_2)
            Dim HUCRE_IDX_3 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_3)
            Dim HUCRE_IDX_4 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_4)
            Dim HUCRE_IDX_5 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_5)
            Dim HUCRE_IDX_6 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), BIRIM_HUCRESI)
            Dim HUCRE_IDX_7 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_6)
            Dim HUCRE_IDX_8 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_7)
            Dim HUCRE_IDX_9 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_8)
            Dim HUCRE_IDX_10 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_9)
            Dim HUCRE_IDX_11 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_10)
            Dim HUCRE_IDX_12 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_11)
            Dim HUCRE_IDX_13 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(SATIR), HUCRE_12)
            Dim SATIR_SAYISI As Integer = ElleFen.ServerStackToolboxLayout.SplitMenu(ElleFen.OutlineDesignerPartitionSettings.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)))
            ElleFen.DirectoryFactory.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm, SATIR)

            Dim SON_INDEX As Integer = ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(313468)
            For i As Integer = ElleFen.IconSet.SplitMenu(313472) To SON_INDEX Step ElleFen.IconSet.SplitMenu(313668)
                If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), i)), ElleFen.IconSet.SplitMenu(313476))), Nothing, ElleFen.IconSet.SplitMenu(313480) <> 0) Then
                    Continue For
                End If
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313484), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313488), i))), ElleFen.IconSet.SplitMenu(313492), CType(ElleFen.IconSet.SplitMenu(313496), TriState), CType(ElleFen.IconSet.SplitMenu(313500), TriState), CType(ElleFen.IconSet.SplitMenu(313504), TriState)))
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313508), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313512), i))), ElleFen.IconSet.SplitMenu(313516), CType(ElleFen.IconSet.SplitMenu(313520), TriState), CType(ElleFen.IconSet.SplitMenu(313524), TriState), CType(ElleFen.IconSet.SplitMenu(313528), TriState)))
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313532), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313536), i))), ElleFen.IconSet.SplitMenu(313540), CType(ElleFen.IconSet.SplitMenu(313544), TriState), CType(ElleFen.IconSet.SplitMenu(313548), TriState), CType(ElleFen.IconSet.SplitMenu(313552), TriState)))
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313556), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313560), i))), ElleFen.IconSet.SplitMenu(313564), CType(ElleFen.IconSet.SplitMenu(313568), TriState), CType(ElleFen.IconSet.SplitMenu(313572), TriState), CType(ElleFen.IconSet.SplitMenu(313576), TriState)))
                ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313580), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313584), i))), ElleFen.IconSet.SplitMenu(313588), CType(ElleFen.IconSet.SplitMenu(313592), TriState), CType(ElleFen.IconSet.SplitMenu(313596), TriState), CType(ElleFen.IconSet.SplitMenu(313600), TriState)))
                If ElleFen.ConnectionInfo.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.MethodType.SplitMenu(Me)), ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.MethodType.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(313604)), ElleFen.IconSet.SplitMenu(313608) <> 0) Then
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313612), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313616), i))), ElleFen.IconSet.SplitMenu(313620), CType(ElleFen.IconSet.SplitMenu(313624), TriState), CType(ElleFen.IconSet.SplitMenu(313628), TriState), CType(ElleFen.IconSet.SplitMenu(313632), TriState)))
                ElseIf ElleFen.ConnectionInfo.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.MethodType.SplitMenu(Me)), ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.MethodType.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(313636)), ElleFen.IconSet.SplitMenu(313640) <> 0) Then
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313644), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313648), i))), ElleFen.IconSet.SplitMenu(313652), CType(ElleFen.IconSet.SplitMenu(313656), TriState), CType(ElleFen.IconSet.SplitMenu(313660), TriState), CType(ElleFen.IconSet.SplitMenu(313664), TriState)))
                End If
            Next
            ClearContext(ElleFen.IconSet.SplitMenu(313672), ElleFen.IconSet.SplitMenu(313676))
            TmpRow = ElleFen.DriveDesignerPartitionSettings.nextVersion
        End If
    End Sub
#End Region

    Private Sub STK_HRK_KeyDown(
        ByVal sender As System.Object,
        ByVal e As System.Windows.Forms.KeyEventArgs)

        If CInt(ElleFen.EditorLoader.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(313680) Then
            Dim TmpDataSet As DataSet = ElleFen.SymbolScope.SplitMenu()
            Dim SQL_PARCALARI As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(313684))
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313688)) = ElleFen.NodeService.SplitMenu(491578)
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313692)) = ElleFen.AssemblyInfo.SplitMenu(ElleFen.ImageTableToolboxLayout.SplitMenu(Me)).Replace("'", "''")
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313696)) = ElleFen.NodeService.SplitMenu(491710)
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313700)) = ElleFen.AssemblyInfo.SplitMenu(ElleFen.ImageTableToolboxLayout.SplitMenu(Me)).Replace("'", "''")
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313704)) = ElleFen.NodeService.SplitMenu(491763)
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313708)) = ElleFen.AssemblyInfo.SplitMenu(ElleFen.ImageTableToolboxLayout.SplitMenu(Me)).Replace("'", "''")
            SQL_PARCALARI(ElleFen.IconSet.SplitMenu(313712)) = ElleFen.NodeService.SplitMenu(2067)
            TmpDataSet = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(SQL_PARCALARI))

            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313716)))) = ElleFen.IconSet.SplitMenu(313720) Then
                ElleFen.ImageOptions.ClearContext(ElleFen.ImageTableToolboxLayout.SplitMenu(Me))
                Exit Sub
            End If

            ElleFen.StubCollectionToolboxLayout.ClearContext(Me, ElleFen.NetworkQueue.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDataSet), ElleFen.IconSet.SplitMenu(313724))), ElleFen.IconSet.SplitMenu(313728)), ElleFen.IconSet.SplitMenu(313732))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ImageTableToolboxLayout.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        End If
    End Sub

    Private Sub STK_HRK_FormClosing(
        ByVal sender As System.Object,
        ByVal e As System.Windows.Forms.FormClosingEventArgs)

        Dim KAPANMA_NEDENI As CloseReason = ElleFen.ConfigConditionTable.SplitMenu(e)
        Select Case KAPANMA_NEDENI
            Case CloseReason.None
                ElleFen.ContextOptionsPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(313740) <> 0)
            Case CType(ElleFen.IconSet.SplitMenu(313736), CloseReason)
                ElleFen.ContextOptionsPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(313744) <> 0)
        End Select
    End Sub

End Class
End Namespace
