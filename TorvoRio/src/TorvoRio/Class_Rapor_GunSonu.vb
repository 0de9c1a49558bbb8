Namespace TorvoRio
''' <summary>
''' Builds the end-of-day summary into one FastReport report held in nextVersion. ClearContext works
''' on that same field, so it only sees report content after SplitMenu has run.
''' </summary>
Public Class Class_Rapor_GunSonu
    ''' <summary>
    ''' Replaced on every SplitMenu call. Until the first call it is an empty report, and
    ''' ClearContext would act on that empty report.
    ''' </summary>
    Dim nextVersion As New FastReport.Report
    ''' <summary>
    ''' Used only to format each section's total before the total is written into the report.
    ''' </summary>
    Dim bg As New Class1
    ''' <summary>
    ''' Eleven sections follow, all with the same shape. A check read from the search form decides
    ''' whether a section gets a query and a total, or has its bands hidden. New sections need both
    ''' branches, because the hiding branch is what keeps a skipped section out of the output.
    ''' </summary>
    Friend Sub SplitMenu()
        ' Assigning here drops whatever report an earlier call left in the field.
        nextVersion = ElleFen.PcitureSite.SplitMenu()
        Dim headerBand As FastReport.DataHeaderBand = ElleFen.ClientInfo.SplitMenu()
        Dim dataBand As FastReport.DataBand = ElleFen.Icon.SplitMenu()
        Dim footerBand As FastReport.DataFooterBand = ElleFen.Vector.SplitMenu()
        Dim textObject As FastReport.TextObject = ElleFen.NodeEditor.SplitMenu()
        ' Shared by all sections. Each section after the first sets it back to zero, and a section
        ' overwrites it only when its row-count check passes,
        ' and every section's total text is built from the value held here at that moment.
        Dim amount As Decimal
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(amount)
        ElleFen.ConfigEditor.SplitMenu(nextVersion, ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(149977)))
        ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57388)), ElleFen.SelectionLoader.fontHandle)
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.PcitureEditor.SplitMenu(My.Forms.RAPORLAR_ANA), ElleFen.IconSet.SplitMenu(57392) <> 0)
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.QueueStack.SplitMenu(My.Forms.RAPORLAR_ANA), ElleFen.IconSet.SplitMenu(57396) <> 0)
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.StreamSettings.SplitMenu(My.Forms.RAPORLAR_ANA), ElleFen.IconSet.SplitMenu(57400) <> 0)
        ElleFen.PartitionScope.SplitMenu(ElleFen.SymbolType.SplitMenu(My.Forms.RAPORLAR_ANA), ElleFen.NodeService.SplitMenu(150024))
        ElleFen.ServerService.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ProjectProvider.SplitMenu(My.Forms.RAPORLAR_ANA)))
        ' Supplies every section check and the two values that bound each dated query. The same
        ' two values are printed again after the sections.
        Dim searchForm As RAPOR_GUNSONU_ARA = My.Forms.RAPOR_GUNSONU_ARA
        ' One data set per section, so each section's result stays separate from the others.
        Dim dataSet1 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet3 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet4 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet5 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet6 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet7 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet8 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet9 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet10 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim dataSet11 As DataSet = ElleFen.SymbolScope.SplitMenu()
        Dim textObject1 As FastReport.TextObject
        Dim textObject2 As FastReport.TextObject
        Dim panel As System.Windows.Forms.Panel
        ' Section 1. When the check fails, the else branch hides this section's header, data and
        ' footer bands.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.AssistantDesigner.SplitMenu(searchForm)) Then
            ' Five positions are filled: fixed text alternating with the two search-form values.
            ' The array then becomes the section's query. Every dated section uses the same two
            ' values, so all sections cover one range.
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57404))
            parameters(ElleFen.IconSet.SplitMenu(57408)) = ElleFen.NodeService.SplitMenu(150067)
            parameters(ElleFen.IconSet.SplitMenu(57412)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57416)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57420)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57424)) = ElleFen.NodeService.SplitMenu(150625)
            dataSet1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ' Registers the result with the report under a fixed name. This has to stay ahead of
            ' the preparing step further down.
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet1), ElleFen.IconSet.SplitMenu(57428)), ElleFen.NodeService.SplitMenu(150684))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57432)), ElleFen.SelectionLoader.fontHandle)
            ' The total is read only when the row count is above the threshold, so a result
            ' without rows never has a value read from it.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet1), ElleFen.IconSet.SplitMenu(57436)))) > ElleFen.IconSet.SplitMenu(57440) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet1), ElleFen.IconSet.SplitMenu(57444)), ElleFen.NodeService.SplitMenu(150705), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(150726)))
            ' Writes the formatted total, combined with fixed text, into this section's total text
            ' object.
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(150787), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57448)))))
        Else
            ' All three bands are hidden, not just the data band, so the section's heading and
            ' totals row disappear together with its rows.
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(150844)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57452) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(150893)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57456) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(150930)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57460) <> 0)
        End If
        ' Section 2. Same pattern as section 1, with its own query text and object names. It reads
        ' its total from the column that sections 4, 6 and 9 also use.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.PathDesigner.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57464))
            parameters(ElleFen.IconSet.SplitMenu(57468)) = ElleFen.NodeService.SplitMenu(150979)
            parameters(ElleFen.IconSet.SplitMenu(57472)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57476)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57480)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57484)) = ElleFen.NodeService.SplitMenu(150625)
            dataSet2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet2), ElleFen.IconSet.SplitMenu(57488)), ElleFen.NodeService.SplitMenu(151539))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57492)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet2), ElleFen.IconSet.SplitMenu(57496)))) > ElleFen.IconSet.SplitMenu(57500) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet2), ElleFen.IconSet.SplitMenu(57504)), ElleFen.NodeService.SplitMenu(151560), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(151581)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(151638), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57508)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(151691)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57512) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(151742)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57516) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(151781)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57520) <> 0)
        End If
        ' Section 3. Its query ends with the same text as section 4, and its total comes from the
        ' same column as section 1. Editing that shared text changes both sections.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.PartitionDesigner.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57524))
            parameters(ElleFen.IconSet.SplitMenu(57528)) = ElleFen.NodeService.SplitMenu(151832)
            parameters(ElleFen.IconSet.SplitMenu(57532)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57536)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57540)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57544)) = ElleFen.NodeService.SplitMenu(152444)
            dataSet3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet3), ElleFen.IconSet.SplitMenu(57548)), ElleFen.NodeService.SplitMenu(152505))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57552)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet3), ElleFen.IconSet.SplitMenu(57556)))) > ElleFen.IconSet.SplitMenu(57560) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet3), ElleFen.IconSet.SplitMenu(57564)), ElleFen.NodeService.SplitMenu(150705), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(152528)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(152585), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57568)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(152638)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57572) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(152689)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57576) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(152728)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57580) <> 0)
        End If
        ' Section 4. It shares the closing query text with section 3.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.DialogConverter.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57584))
            parameters(ElleFen.IconSet.SplitMenu(57588)) = ElleFen.NodeService.SplitMenu(152779)
            parameters(ElleFen.IconSet.SplitMenu(57592)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57596)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57600)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57604)) = ElleFen.NodeService.SplitMenu(152444)
            dataSet4 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet4), ElleFen.IconSet.SplitMenu(57608)), ElleFen.NodeService.SplitMenu(153391))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57612)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet4), ElleFen.IconSet.SplitMenu(57616)))) > ElleFen.IconSet.SplitMenu(57620) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet4), ElleFen.IconSet.SplitMenu(57624)), ElleFen.NodeService.SplitMenu(151560), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(153414)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(153471), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57628)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(153524)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57632) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(153575)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57636) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(153614)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57640) <> 0)
        End If
        ' Section 5. Its query ends with the same text as section 6, and its total uses the same
        ' column as sections 1, 3 and 10.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.OutlineManager.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57644))
            parameters(ElleFen.IconSet.SplitMenu(57648)) = ElleFen.NodeService.SplitMenu(153665)
            parameters(ElleFen.IconSet.SplitMenu(57652)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57656)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57660)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57664)) = ElleFen.NodeService.SplitMenu(154395)
            dataSet5 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet5), ElleFen.IconSet.SplitMenu(57668)), ElleFen.NodeService.SplitMenu(154591))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57672)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet5), ElleFen.IconSet.SplitMenu(57676)))) > ElleFen.IconSet.SplitMenu(57680) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet5), ElleFen.IconSet.SplitMenu(57684)), ElleFen.NodeService.SplitMenu(150705), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(154612)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(154669), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57688)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(154722)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57692) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(154773)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57696) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(154812)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57700) <> 0)
        End If
        ' Section 6. It shares the closing query text with section 5.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.MemoryStream.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57704))
            parameters(ElleFen.IconSet.SplitMenu(57708)) = ElleFen.NodeService.SplitMenu(154863)
            parameters(ElleFen.IconSet.SplitMenu(57712)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57716)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57720)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57724)) = ElleFen.NodeService.SplitMenu(154395)
            dataSet6 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet6), ElleFen.IconSet.SplitMenu(57728)), ElleFen.NodeService.SplitMenu(155585))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57732)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet6), ElleFen.IconSet.SplitMenu(57736)))) > ElleFen.IconSet.SplitMenu(57740) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet6), ElleFen.IconSet.SplitMenu(57744)), ElleFen.NodeService.SplitMenu(151560), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(155606)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(155673), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57748)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(155736)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57752) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(155797)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57756) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(155846)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57760) <> 0)
        End If
        ' Section 7. Its query starts with the same text as section 8, and both read their totals
        ' from the same column.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.ProcessStream.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57764))
            parameters(ElleFen.IconSet.SplitMenu(57768)) = ElleFen.NodeService.SplitMenu(155907)
            parameters(ElleFen.IconSet.SplitMenu(57772)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57776)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57780)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57784)) = ElleFen.NodeService.SplitMenu(156161)
            dataSet7 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet7), ElleFen.IconSet.SplitMenu(57788)), ElleFen.NodeService.SplitMenu(156351))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57792)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet7), ElleFen.IconSet.SplitMenu(57796)))) > ElleFen.IconSet.SplitMenu(57800) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet7), ElleFen.IconSet.SplitMenu(57804)), ElleFen.NodeService.SplitMenu(156376), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(156397)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(156456), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57808)))))
            ' Sections 7 and 8 also print their row count in a second text object, taken from the
            ' same table that the total reads.
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(156511)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(156568), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet7), ElleFen.IconSet.SplitMenu(57812)))))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(156627)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57816) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(156680)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57820) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(156721)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57824) <> 0)
        End If
        ' Section 8. It has the same opening query text and total column as section 7, plus the
        ' extra row-count text.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.FunctionInfo.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57828))
            parameters(ElleFen.IconSet.SplitMenu(57832)) = ElleFen.NodeService.SplitMenu(155907)
            parameters(ElleFen.IconSet.SplitMenu(57836)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57840)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57844)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57848)) = ElleFen.NodeService.SplitMenu(156774)
            dataSet8 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet8), ElleFen.IconSet.SplitMenu(57852)), ElleFen.NodeService.SplitMenu(156984))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57856)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet8), ElleFen.IconSet.SplitMenu(57860)))) > ElleFen.IconSet.SplitMenu(57864) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet8), ElleFen.IconSet.SplitMenu(57868)), ElleFen.NodeService.SplitMenu(156376), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(157017)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(157090), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57872)))))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(157161)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(157232), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet8), ElleFen.IconSet.SplitMenu(57876)))))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(157307)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57880) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(157374)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57884) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(157429)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57888) <> 0)
        End If
        ' Section 9. Same pattern, with its own query and object names.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.ResourceContext.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57892))
            parameters(ElleFen.IconSet.SplitMenu(57896)) = ElleFen.NodeService.SplitMenu(157496)
            parameters(ElleFen.IconSet.SplitMenu(57900)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57904)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57908)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57912)) = ElleFen.NodeService.SplitMenu(157984)
            dataSet9 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet9), ElleFen.IconSet.SplitMenu(57916)), ElleFen.NodeService.SplitMenu(158308))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57920)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet9), ElleFen.IconSet.SplitMenu(57924)))) > ElleFen.IconSet.SplitMenu(57928) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet9), ElleFen.IconSet.SplitMenu(57932)), ElleFen.NodeService.SplitMenu(151560), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(158345)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(158418), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57936)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(158489)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(57940) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(158552)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(57944) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(158603)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(57948) <> 0)
        End If
        ' Section 10. Same pattern; its total uses the same column as sections 1, 3 and 5.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.DatabaseInvoker.SplitMenu(searchForm)) Then
            Dim parameters As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(57952))
            parameters(ElleFen.IconSet.SplitMenu(57956)) = ElleFen.NodeService.SplitMenu(158666)
            parameters(ElleFen.IconSet.SplitMenu(57960)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57964)) = ElleFen.NodeService.SplitMenu(110804)
            parameters(ElleFen.IconSet.SplitMenu(57968)) = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm))))
            parameters(ElleFen.IconSet.SplitMenu(57972)) = ElleFen.NodeService.SplitMenu(159154)
            dataSet10 = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(parameters))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet10), ElleFen.IconSet.SplitMenu(57976)), ElleFen.NodeService.SplitMenu(159498))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(57980)), ElleFen.SelectionLoader.fontHandle)
            amount = 0
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet10), ElleFen.IconSet.SplitMenu(57984)))) > ElleFen.IconSet.SplitMenu(57988) Then amount = ElleFen.DeviceManager.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet10), ElleFen.IconSet.SplitMenu(57992)), ElleFen.NodeService.SplitMenu(150705), ""))
            textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(159541)))
            ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(159620), ElleFen.DirectoryStack.SplitMenu(bg, ElleFen.ConfigSet.SplitMenu(amount), ElleFen.IconSet.SplitMenu(57996)))))
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(159699)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(58000) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(159768)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(58004) <> 0)
            footerBand = ElleFen.PluginSitePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(159825)))
            ElleFen.PluginCollection.SplitMenu(footerBand, ElleFen.IconSet.SplitMenu(58008) <> 0)
        End If
        ' Section 11 builds its query without the search-form values, so its data does not follow
        ' the chosen range. It has no footer band, so only the header and data bands are hidden.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.WindowManager.SplitMenu(searchForm)) Then
            dataSet11 = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(159894))
            ElleFen.ViewType.SplitMenu(nextVersion, ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dataSet11), ElleFen.IconSet.SplitMenu(58012)), ElleFen.NodeService.SplitMenu(160050))
            ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(58016)), ElleFen.SelectionLoader.fontHandle)
        Else
            headerBand = ElleFen.RegistryDictionaryPartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160073)))
            ElleFen.PluginCollection.SplitMenu(headerBand, ElleFen.IconSet.SplitMenu(58020) <> 0)
            dataBand = ElleFen.FormTablePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160124)))
            ElleFen.PluginCollection.SplitMenu(dataBand, ElleFen.IconSet.SplitMenu(58024) <> 0)
        End If
        ' The values of SelectionLoader.dmw and dms are written as they are, with no formatting.
        textObject1 = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160163)))
        ElleFen.DockingPaneTree.SplitMenu(textObject1, ElleFen.SelectionLoader.dmw)
        textObject2 = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160194)))
        ElleFen.DockingPaneTree.SplitMenu(textObject2, ElleFen.SelectionLoader.dms)
        ' Prints the range the queries used, read from the same two search-form values that went
        ' into each parameter array.
        textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160233)))
        ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.PartitionList.SplitMenu(searchForm)))))
        textObject = ElleFen.StubServicePartitionSettings.SplitMenu(ElleFen.XmlFileCollection.SplitMenu(nextVersion, ElleFen.NodeService.SplitMenu(160276)))
        ElleFen.DockingPaneTree.SplitMenu(textObject, ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(ElleFen.PageStack.SplitMenu(ElleFen.XmlFileFactory.SplitMenu(searchForm)))))
        ElleFen.DeviceHelper.SplitMenu(ElleFen.PcitureTable.SplitMenu(ElleFen.PartitionEditor.SplitMenu(ElleFen.IconLoader.SplitMenu(nextVersion)), ElleFen.IconSet.SplitMenu(58028)), ElleFen.SelectionLoader.fontHandle)
        ' The copy count comes from stored settings. CInt raises an exception if that value cannot
        ' be converted to an Integer.
        ElleFen.ConfigType.SplitMenu(ElleFen.DeploymentType.SplitMenu(nextVersion), CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI))
        ' Both sides are masked to their low 32 bits, so the comparison is unsigned. For example,
        ' a result of -1 becomes 4294967295 and counts as larger than any small non-negative
        ' threshold. The printer is set only when the test passes; otherwise the report keeps the
        ' printer it already had.
        If (CLng(ElleFen.DomainStack.SplitMenu(ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, Nothing, ElleFen.IconSet.SplitMenu(58032) <> 0)) And &HFFFFFFFFL) > (CLng(ElleFen.IconSet.SplitMenu(58036)) And &HFFFFFFFFL) Then ElleFen.QueueEventArgs.SplitMenu(ElleFen.DeploymentType.SplitMenu(nextVersion), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI)
        ' Runs only after every section, total and header text above has been set.
        Dim prepared As Boolean = ElleFen.DockingPaneToken.SplitMenu(nextVersion)
        ElleFen.LineEventArgs.SplitMenu(nextVersion, ElleFen.DialogSite.SplitMenu(My.Forms.FORM_REPORT))
        ElleFen.MemoryStack.SplitMenu(nextVersion)
        ' The preview is placed over this panel of the main window.
        panel = ElleFen.ProjectProvider.SplitMenu(My.Forms.RAPORLAR_ANA)
        Dim reportForm As FORM_REPORT = My.Forms.FORM_REPORT
        ' The report form is configured before it is shown.
        ElleFen.ToolbarFactory.SplitMenu(reportForm, ElleFen.IconSet.SplitMenu(58040))
        ' The report form takes its position and size from the panel, so it covers the panel's
        ' area.
        ElleFen.AspectCollection.SplitMenu(reportForm, ElleFen.ActionConverter.SplitMenu(panel))
        ElleFen.ProcessTree.SplitMenu(reportForm, ElleFen.DriveHelper.SplitMenu(panel))
        ElleFen.MenuItemConverter.SplitMenu(ElleFen.Store.SplitMenu(reportForm), ElleFen.IconSet.SplitMenu(58044) <> 0)
        ElleFen.Database.SplitMenu(reportForm, ElleFen.IconSet.SplitMenu(58048) <> 0)
        ElleFen.ConnectionToken.SplitMenu(reportForm, ElleFen.IconSet.SplitMenu(58052))
        If ElleFen.PackageQueue.SplitMenu(reportForm) Then
            ElleFen.PackageStream.SplitMenu(reportForm)
        Else
            ElleFen.ContextInfo.SplitMenu(reportForm)
        End If
        reportForm = ElleFen.SolutionProviderPartitionSettings.nextVersion
        ElleFen.FileInvoker.SplitMenu(ElleFen.ImageService.SplitMenu(panel), My.Forms.FORM_REPORT)
        searchForm = ElleFen.AssemblyCollectionPartitionSettings.nextVersion
    End Sub
    ''' <summary>
    ''' Prints the report built by the last SplitMenu call, using the stored print preference
    ''' ISLEMLER_YAZDIRMA_TERCIH. If SplitMenu has not run yet, this acts on the empty report the
    ''' field starts with.
    ''' </summary>
    Friend Sub ClearContext()
        ElleFen.MemoryEventArgs.SplitMenu(ElleFen.DeploymentType.SplitMenu(ElleFen.AddinLayout.SplitMenu(nextVersion)), ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH)
        ElleFen.DeploymentDesigner.SplitMenu(nextVersion)
        ElleFen.BookmarkTree.SplitMenu(nextVersion)
    End Sub
End Class
End Namespace
