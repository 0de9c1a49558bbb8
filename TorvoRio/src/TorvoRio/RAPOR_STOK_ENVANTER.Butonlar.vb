' Handles the events of a report form whose inputs feed a single query. Loading fills six combo
' boxes from one settings dataset, and the three remaining selectors get only a per-control call.
' The report button reads all thirteen inputs, derives four selection strings from four of them,
' and runs the query between two FormKilitle calls. It then passes the resulting dataset to the
' form's own one-argument SplitMenu. Printing works only on TabloSettings, and the clear button
' resets every input the report button reads, so the load handler must run before a report and the
' clear handler before a fresh one.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class RAPOR_STOK_ENVANTER
    Inherits System.Windows.Forms.Form

    Dim Cn As New Class1
    ''' <summary>
    ''' Read by Yazdir_Click as the data to print. It is compared against a reference first, and no
    ''' handler in this class assigns it.
    ''' </summary>
    Dim TabloSettings As DataSet
    ''' <summary>
    ''' Handed unchanged to the card-opening call in StokKartiAc_Click.
    ''' </summary>
    Dim nesne As Cls_Stok

    ''' <summary>
    ''' The four secim strings each start from the same default and are then overwritten from the
    ''' state of one control. The query then receives, in fixed positions, three inputs passed
    ''' through AssemblyInfo, six passed through ClientLayout and the four strings.
    ''' </summary>
    Private Sub RaporAl_Click(e As Object, m As EventArgs)
        Dim secim1 As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' These are two independent If statements, not an ElseIf chain. Both test the same control
        ' through DomainStack with different string arguments, so when both match the second
        ' assignment wins, and when neither matches secim1 keeps the default.
        If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(315112), ElleFen.IconSet.SplitMenu(228104) <> 0) = ElleFen.IconSet.SplitMenu(228108) Then secim1 = ElleFen.NodeService.SplitMenu(68824)
        If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(315123), ElleFen.IconSet.SplitMenu(228112) <> 0) = ElleFen.IconSet.SplitMenu(228116) Then secim1 = ElleFen.NodeService.SplitMenu(8740)

        Dim secim2 As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' The first matching branch wins. The control's state is fetched again for each
        ' comparison, and if none of the three constants matches, secim2 stays at the default.
        If ElleFen.ActivatorContext.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228120) Then
            secim2 = ElleFen.NodeService.SplitMenu(362635)
        ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228124) Then
            secim2 = ElleFen.NodeService.SplitMenu(1484)
        ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228128) Then
            secim2 = ElleFen.NodeService.SplitMenu(362638)
        End If

        Dim secim3 As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' secim3 uses the same two result strings as the first and third branches of secim2, but
        ' in reverse order. Any state other than the two tested ones leaves the default.
        If ElleFen.ActivatorContext.SplitMenu(ElleFen.StubProviderProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228132) Then
            secim3 = ElleFen.NodeService.SplitMenu(362638)
        ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.StubProviderProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228136) Then
            secim3 = ElleFen.NodeService.SplitMenu(362635)
        End If

        Dim secim4 As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' Two cases with result strings of their own. Any other state of this control leaves
        ' secim4 at the default.
        If ElleFen.ActivatorContext.SplitMenu(ElleFen.EmulatorEventArgsProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228140) Then
            secim4 = ElleFen.NodeService.SplitMenu(269222)
        ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.EmulatorEventArgsProjectScope.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(228144) Then
            secim4 = ElleFen.NodeService.SplitMenu(269292)
        End If

        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' This call, with one flag before the query and the same routine with another flag after
        ' the result is handed on, brackets the work. If the query or the display call throws,
        ' only this first call has been made.
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(228148) <> 0)
        ' Arguments are purely positional. Swapping two inputs of the same type changes the query
        ' without any compile error, so keep this order in step with the query routine's parameter
        ' list.
        ds = ElleFen.PageProviderProjectScope.SplitMenu(ElleFen.SelectionLoader.dpb, ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupSettingsProjectScope.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.BuilderManagerProjectScope.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.StoreScopeProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me)), secim1, secim2, ElleFen.ClientLayout.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me)), secim3, secim4)
        ' This is the only consumer of the query result in this handler; nothing here stores ds in
        ' TabloSettings.
        SplitMenu(ds)
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(228152) <> 0)
    End Sub

    ''' <summary>
    ''' Registers the form through three calls sharing SelectionLoader.dor and loads one settings
    ''' dataset. It then runs the same block once per combo box, and finishes with a Line call on
    ''' the three selectors that are not filled from settings.
    ''' </summary>
    Private Sub RAPOR_STOK_ENVANTER_Load(e As Object, m As EventArgs)
        ElleFen.SelectionLoader.FormEfekt(Me, ElleFen.IconSet.SplitMenu(228156) <> 0)
        ElleFen.ClientContextConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.ViewHelperProjectScope.SplitMenu(Me))
        ElleFen.DeviceTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.ViewHelperProjectScope.SplitMenu(Me))
        Dim dsAyar As DataSet = ElleFen.SymbolScope.SplitMenu()
        dsAyar = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(405175))
        ' The flag is turned into 1 or 0 and compared with a constant. Inside the block it is
        ' reassigned from another constant, so whether a later load runs the block again depends
        ' on that reassigned value.
        If If(RAPOR_STOK_ENVANTER_GUNCELLE_IZIN, 1, 0) = ElleFen.IconSet.SplitMenu(228160) Then
            ElleFen.ConditionScope.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me), ElleFen.ConditionScope.uriCollection)
            RAPOR_STOK_ENVANTER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(228164) <> 0
        End If

        Dim cmb As ComboBox
        Dim kolon As String

        ' Each of the six blocks follows the same order. The control's TextFileService value is
        ' passed to ReferenceToken and then given an empty string through MenuLayout. The refill
        ' and copy-out happen only when the settings test differs from its constant, and the
        ' closing Line call runs in both cases.
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me)), "")
        ' The test reads dsAyar with a constant used only by this block. The six blocks are gated
        ' independently, yet all are driven by the single settings query made above.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228168)))) <> ElleFen.IconSet.SplitMenu(228172) Then
            cmb = ElleFen.MethodServiceProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75465)
            ' cmb and kolon are shared by every block, but each block sets both just before
            ' RegistrySet. A block therefore never fills a combo from the previous block's column.
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228176) <> 0, ElleFen.IconSet.SplitMenu(228180) <> 0)
            ' The value read back from the combo after filling goes to a different form member in
            ' each block, for example OptionsStackProjectScope in the next one. The fill must
            ' therefore come before this call.
            ElleFen.IconTypeProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228184))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228188)))) <> ElleFen.IconSet.SplitMenu(228192) Then
            cmb = ElleFen.QueueDesignerProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(50195)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228196) <> 0, ElleFen.IconSet.SplitMenu(228200) <> 0)
            ElleFen.OptionsStackProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228204))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228208)))) <> ElleFen.IconSet.SplitMenu(228212) Then
            cmb = ElleFen.RegistryCollectionProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75509)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228216) <> 0, ElleFen.IconSet.SplitMenu(228220) <> 0)
            ElleFen.MemoryInfoProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228224))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228228)))) <> ElleFen.IconSet.SplitMenu(228232) Then
            cmb = ElleFen.TextFileStreamProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75482)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228236) <> 0, ElleFen.IconSet.SplitMenu(228240) <> 0)
            ElleFen.TextFileAttributeProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228244))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228248)))) <> ElleFen.IconSet.SplitMenu(228252) Then
            cmb = ElleFen.VectorOptionsProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75923)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228256) <> 0, ElleFen.IconSet.SplitMenu(228260) <> 0)
            ElleFen.BuilderSiteProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228264))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228268)))) <> ElleFen.IconSet.SplitMenu(228272) Then
            cmb = ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75536)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228276) <> 0, ElleFen.IconSet.SplitMenu(228280) <> 0)
            ElleFen.DirectoryDictionaryProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228284))

        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me)))
        ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me)), "")
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsAyar), ElleFen.IconSet.SplitMenu(228288)))) <> ElleFen.IconSet.SplitMenu(228292) Then
            cmb = ElleFen.ClientListProjectScope.SplitMenu(Me)
            kolon = ElleFen.NodeService.SplitMenu(75557)
            ElleFen.RegistrySet.SplitMenu(Cn, cmb, dsAyar, kolon, ElleFen.IconSet.SplitMenu(228296) <> 0, ElleFen.IconSet.SplitMenu(228300) <> 0)
            ElleFen.ControlSerializerProjectScope.SplitMenu(Me, ElleFen.DeviceLoaderPartitionSettings.SplitMenu(cmb))
        End If
        ElleFen.Line.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228304))
        ' These three selectors drive secim2, secim4 and secim3 in RaporAl_Click. They get no
        ' settings-driven fill, only the Line call with their own constants.
        ElleFen.Line.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228308))
        ElleFen.Line.SplitMenu(ElleFen.EmulatorEventArgsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228312))
        ElleFen.Line.SplitMenu(ElleFen.StubProviderProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228316))
    End Sub

    ''' <summary>
    ''' Prints TabloSettings. Nothing happens when it Is the reference tested first, and the handler
    ''' exits on a test of its content. A check on SelectionLoader.dof can show a message instead of
    ''' printing; otherwise headings are collected and sent with printer, copy count and print
    ''' preference from SelectionLoader.dog.
    ''' </summary>
    Private Sub Yazdir_Click(e As Object, m As EventArgs)
        If TabloSettings Is ElleFen.LineAttributePartitionSettings.nextVersion Then
        Else
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TabloSettings), ElleFen.IconSet.SplitMenu(228320)))) = ElleFen.IconSet.SplitMenu(228324) Then Exit Sub
            If If(ElleFen.ServerOptionsProjectScope.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(228328) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(405603), CType(ElleFen.IconSet.SplitMenu(228332), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' Ten headings are appended in a fixed order, which is the order the print routine
                ' receives them in. Four of them are first passed through DirectoryStack with Cn
                ' and a FORMATLAMATIPI value, each cast from its own constant.
                Dim basliklar As List(Of String) = ElleFen.LineResolver.SplitMenu()
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)))))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.DeploymentTypeProjectScope.SplitMenu(Me)))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.DockingPaneTreeProjectScope.SplitMenu(Me)))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cn, ElleFen.OptionsTable.SplitMenu(ElleFen.WindowManagerProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(228336), Class1.FORMATLAMATIPI))))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cn, ElleFen.OptionsTable.SplitMenu(ElleFen.OutlineManagerProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(228340), Class1.FORMATLAMATIPI))))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.PcitureTableProjectScope.SplitMenu(Me)))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.PartitionListProjectScope.SplitMenu(Me)))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cn, ElleFen.OptionsTable.SplitMenu(ElleFen.FunctionInfoProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(228344), Class1.FORMATLAMATIPI))))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(Cn, ElleFen.OptionsTable.SplitMenu(ElleFen.PathDesignerProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(228348), Class1.FORMATLAMATIPI))))
                ElleFen.StreamDictionary.SplitMenu(basliklar, ElleFen.OptionsTable.SplitMenu(ElleFen.DialogSiteProjectScope.SplitMenu(Me)))
                ' CInt rounds a fractional copy count to the nearest integer, with halves going to
                ' the even one, and throws if the value cannot be converted. The argument list is
                ' positional, with Nothing in four unused slots.
                ElleFen.SelectionLoader.doq.SplitMenu(TabloSettings, ElleFen.NodeService.SplitMenu(405692), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(405731)), basliklar, ElleFen.NodeService.SplitMenu(405798), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ElleFen.WindowSetPartitionSettings.nextVersion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a card for the current list entry. A first test on the list can make the handler do
    ''' nothing; two more tests can exit early; a check on SelectionLoader.dof can show a message.
    ''' Only then is a lookup run and the card opened.
    ''' </summary>
    Private Sub StokKartiAc_Click(e As Object, m As EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(228352) Then
        Else
            ' Exit early when the test on the list's TreeNodeOptionsConditionTable value matches
            ' the constant, before any lookup is made.
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(228356) Then Exit Sub
            ' The chain from BookmarkEventArgsConditionTable through DiskTree, Partition and
            ' DiskManager recurs below with different constants. Here its result is tested through
            ' ConnectionInfo, and a True result ends the handler.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))), ElleFen.IconSet.SplitMenu(228360))), Nothing, ElleFen.IconSet.SplitMenu(228364) <> 0) Then Exit Sub
            If If(ElleFen.PluginHelperProjectScope.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(228368) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(405857), CType(ElleFen.IconSet.SplitMenu(228372), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                Dim dsKart As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The lookup argument is composed by two nested LineManager calls from three
                ' parts. The middle part comes from the same call chain used in the checks above,
                ' and the result passes through Selection before BuilderSettings runs it.
                dsKart = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(225336), ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))), ElleFen.IconSet.SplitMenu(228376)))), ElleFen.NodeService.SplitMenu(2067))))
                ' When the test on the looked-up dataset matches the constant, a message is shown
                ' and no card is opened.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsKart), ElleFen.IconSet.SplitMenu(228380)))) = ElleFen.IconSet.SplitMenu(228384) Then
                    ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(405920), CType(ElleFen.IconSet.SplitMenu(228388), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Else
                    ' The card call receives nesne, a value taken through NetworkQueue from the
                    ' same call chain, and two flags built from constants.
                    ElleFen.PackageContext.SplitMenu(nesne, ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me))), ElleFen.IconSet.SplitMenu(228392)))), ElleFen.IconSet.SplitMenu(228396) <> 0, ElleFen.IconSet.SplitMenu(228400) <> 0)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets all thirteen inputs that RaporAl_Click reads. Three go through TreeNodeDesigner with
    ''' the shared default, and ten get a Line call followed by ClientEventArgs with that default.
    ''' No combo is refilled here; only the load handler fills them from settings.
    ''' </summary>
    Private Sub Temizle_Click(e As Object, m As EventArgs)
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.GroupSettingsProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BuilderManagerProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.StoreScopeProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' For each of the ten controls, Line runs before ClientEventArgs, which is the same
        ' Line-then-value order the load handler ends with.
        ElleFen.Line.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228404))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.QueueDesignerProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228408))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.TreeNodeLayoutProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228412))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.IconStreamProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228416))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.VectorOptionsProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.StubProviderProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228420))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.StubProviderProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228424))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.MethodServiceProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.EmulatorEventArgsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228428))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.EmulatorEventArgsProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228432))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.RegistryCollectionProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228436))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.TextFileStreamProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(228440))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ClientListProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
    End Sub

    ''' <summary>
    ''' Takes the same argument shapes as the first two registration calls in the load handler:
    ''' SelectionLoader.dor, the form, and for the first one the form's ViewHelperProjectScope
    ''' value.
    ''' </summary>
    Private Sub RAPOR_STOK_ENVANTER_FormClosing(ByVal e As Object, ByVal m As FormClosingEventArgs)
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.ViewHelperProjectScope.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
    End Sub

    Private Sub Liste_CellContentClick(e As Object, m As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Chooses an action from a value taken from the mouse arguments. Only two constants are
    ''' handled, and any other value skips both calls.
    ''' </summary>
    Private Sub Liste_MouseClick(ByVal e As Object, ByVal m As System.Windows.Forms.MouseEventArgs)
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(m)
            Case ElleFen.IconSet.SplitMenu(228444)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(228448)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select

        ' This call runs on every click, whether or not either case above matched.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ViewHelperProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(228452)), ElleFen.IconSet.SplitMenu(228456) <> 0)
    End Sub

    ''' <summary>
    ''' Passes the sender, a member name string and an argument array to one helper. The returned
    ''' object, with a second name and array, then goes to another helper, so the outcome depends on
    ''' whatever object raised the event.
    ''' </summary>
    Private Sub Kontrol_Click(e As Object, m As EventArgs)
        Dim gonderen As Object = e
        Dim uyeAdi As String = ElleFen.NodeService.SplitMenu(327129)
        ' Each array's size comes from a constant, and only one slot is filled. The other slots
        ' keep the default of Nothing.
        Dim argumanlar As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(228460))
        argumanlar(ElleFen.IconSet.SplitMenu(228464)) = ElleFen.IconSet.SplitMenu(228468)
        Dim sonuc As Object = ElleFen.ReferenceLoader.SplitMenu(gonderen, Nothing, uyeAdi, argumanlar, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim cagriAdi As String = ElleFen.NodeService.SplitMenu(327146)
        Dim cagriArgumanlari As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(228472))
        ' This slot holds a Boolean produced by comparing a constant with zero.
        cagriArgumanlari(ElleFen.IconSet.SplitMenu(228476)) = (ElleFen.IconSet.SplitMenu(228480) <> 0)
        ' The result object from the first helper is the target here, and two trailing flags are
        ' built from constants.
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(sonuc, Nothing, cagriAdi, cagriArgumanlari, Nothing, Nothing, ElleFen.IconSet.SplitMenu(228484) <> 0, ElleFen.IconSet.SplitMenu(228488) <> 0)
    End Sub

    Private Sub Ayarlar_Click(e As Object, m As EventArgs)
        ' The shared field is set before the form is opened, so it already holds this value when
        ' FORM_GRID_DIZAYN is passed to ActivityTable.
        ElleFen.ConditionScope.nextVersion = CType(ElleFen.IconSet.SplitMenu(228492), ElleFen.ConditionScope.DiskTable)
        ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

End Class
End Namespace
