' Holds the menu, toolbar, grid and sort-menu click handlers of the BANKA_ANA form, each bound
' through a Handles clause. The four toolbar entry handlers run one pattern: a first check, an
' early-exit guard, a DataSet query, then either a message or shared ConfigOptions values followed
' by calls on My.Forms.BANKA_HAREKET_EKLE. The grid double-click follows the same pattern but also
' writes IDs into SelectionLoader.dpi before working with My.Forms.BANKA_HAREKETLER. The refresh
' and sort handlers first write a selection into dpi or dpb, then pass the cfp field to the same
' PageServiceConditionTable call.
Namespace TorvoRio
Partial Public Class BANKA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed as the first argument to PageServiceConditionTable.SplitMenu by the refresh handler
    ''' and by every sort handler below, so all of them act on the same instance.
    ''' </summary>
    Private cfp As Class1
#Region "Banka"
    ''' <summary>
    ''' Handles MenuButton_GenelGelirEkle. The handlers for MenuButton_CariGelenHavale,
    ''' MenuButton_VirmanGiris and MenuButton_VirmanCikis repeat this body step for step and differ
    ''' only in their IconSet keys, so a change to this flow must be made in all four.
    ''' </summary>
    Private Sub B120_TOOLBAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_GenelGelirEkle.Click
        ' The Then branch is empty, so when the value read from the form equals the table value
        ' the click does nothing; all the work is in the Else branch.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(283488) Then
        Else
            ' The third argument is a Boolean made by comparing a table value with zero. When the
            ' call returns True the handler leaves before any query runs, so no shared state is
            ' touched.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283492))), Nothing, ElleFen.IconSet.SplitMenu(283496) <> 0) Then Exit Sub
            ' The value from SymbolScope is replaced on the next line, so dsT only matters after
            ' the query result is assigned.
            Dim dsT As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
            ' Builds the query input from two nested LineManager calls: a NodeService text, then a
            ' value read from the form, then a second NodeService text, before BuilderSettings
            ' produces the DataSet.
            dsT = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(467179), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283500)))), ElleFen.NodeService.SplitMenu(2067))))
            ' If(condition, 1, 0) turns the field test into a number. A matching field gives 1 and
            ' a non-matching one gives 0, and that number is compared with another table value to
            ' choose between the message and the form path.
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283504)))) = ElleFen.IconSet.SplitMenu(283508), 1, 0) = ElleFen.IconSet.SplitMenu(283512) Then
                ' The message result is stored in cevap but nothing reads it, so the handler ends
                ' here whatever button the user picks.
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467323), ElleFen.IconSet.SplitMenu(283516), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283520))), ElleFen.IconSet.SplitMenu(283524)), ElleFen.NodeService.SplitMenu(4257)))
                ' Each of the four toolbar handlers writes its own IconSet value into this shared
                ' field before the BANKA_HAREKET_EKLE calls. These lines are the only thing that
                ' sets one button apart from another.
                ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(283528)
                ' Passes the BANKA_HAREKET_EKLE form instance and the result of
                ' SelectionLoader.IslemAdiGetir to TreeNodeDesigner. This runs after bym and
                ' SeciliBankaHareketTipi are set, so that call sees the new values.
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(283532)))
                ' Ends the path with a DialogResult obtained for the BANKA_HAREKET_EKLE instance.
                ' The handler does not act on the result.
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the handler above, bound to MenuButton_CariGelenHavale. Unlike the other three,
    ''' it builds its query from NodeService key 467368 instead of 467179.
    ''' </summary>
    Private Sub B120_TOOLBARI_ILISKILENDIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_CariGelenHavale.Click
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(283536) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283540))), Nothing, ElleFen.IconSet.SplitMenu(283544) <> 0) Then Exit Sub
            Dim dsT As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
            dsT = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(467368), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283548)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283552)))) = ElleFen.IconSet.SplitMenu(283556), 1, 0) = ElleFen.IconSet.SplitMenu(283560) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467323), ElleFen.IconSet.SplitMenu(283564), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283568))), ElleFen.IconSet.SplitMenu(283572)), ElleFen.NodeService.SplitMenu(4257)))
                ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(283576)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(283580)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the first toolbar handler, bound to MenuButton_VirmanGiris, with its own
    ''' IconSet keys.
    ''' </summary>
    Private Sub B120_TEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_VirmanGiris.Click
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(283584) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283588))), Nothing, ElleFen.IconSet.SplitMenu(283592) <> 0) Then Exit Sub
            Dim dsT As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
            dsT = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(467179), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283596)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283600)))) = ElleFen.IconSet.SplitMenu(283604), 1, 0) = ElleFen.IconSet.SplitMenu(283608) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467323), ElleFen.IconSet.SplitMenu(283612), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283616))), ElleFen.IconSet.SplitMenu(283620)), ElleFen.NodeService.SplitMenu(4257)))
                ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(283624)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(283628)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the first toolbar handler, bound to MenuButton_VirmanCikis, with its own
    ''' IconSet keys.
    ''' </summary>
    Private Sub B120_TOOLBARDAN_AYIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_VirmanCikis.Click
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(283632) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283636))), Nothing, ElleFen.IconSet.SplitMenu(283640) <> 0) Then Exit Sub
            Dim dsT As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
            dsT = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(467179), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283644)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283648)))) = ElleFen.IconSet.SplitMenu(283652), 1, 0) = ElleFen.IconSet.SplitMenu(283656) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467323), ElleFen.IconSet.SplitMenu(283660), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283664))), ElleFen.IconSet.SplitMenu(283668)), ElleFen.NodeService.SplitMenu(4257)))
                ElleFen.ConfigOptions.SeciliBankaHareketTipi = ElleFen.IconSet.SplitMenu(283672)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(283676)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles BTN_MENU. It computes a display point from layout values of the form and passes it
    ''' to the same ActionResolverConditionTable call that the grid mouse-down handler uses.
    ''' </summary>
    Private Sub B120_PANEL_EKLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_MENU.Click
        ' The point's X is one value minus another and its Y is taken as it stands. For example,
        ' values of 500 and 120 give X = 380. The order of subtraction sets the horizontal
        ' position, so swapping the two operands changes where the point lands.
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.AspectTypeToolboxLayout.SplitMenu(Me), ElleFen.StubTokenToolboxLayout.SplitMenu(Me), New Point(ElleFen.ActionConverter.SplitMenu(ElleFen.StubTokenToolboxLayout.SplitMenu(Me)) - ElleFen.ActionConverter.SplitMenu(ElleFen.AspectTypeToolboxLayout.SplitMenu(Me)), ElleFen.DriveHelper.SplitMenu(ElleFen.StubTokenToolboxLayout.SplitMenu(Me))))
    End Sub
    ''' <summary>
    ''' Handles a double-click on DGV_BANKA rather than a menu click. It uses a three-way branch
    ''' whose last arm mirrors the toolbar flow but ends on BANKA_HAREKETLER.
    ''' </summary>
    Private Sub B120_CIKIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_BANKA.DoubleClick
        ' When the first value equals the table value the handler does nothing. The ElseIf turns
        ' the SelectionLoader.dof check into 1 or 0 and compares that number before the message is
        ' shown.
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(283680) Then
        ElseIf If(ElleFen.SymbolLayoutToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(283684) Then
            ' This message arm ends the handler. Its third argument comes from
            ' FormCollectionPartitionSettings.nextVersion rather than from the NodeService text
            ' used in the toolbar handlers.
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467512), ElleFen.IconSet.SplitMenu(283688), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' First of two early exits. Both run before the query, so a double-click that fails
            ' either test leaves dpi and ConfigOptions unchanged.
            If ElleFen.PcitureType.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(283692) Then Exit Sub
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283696))), Nothing, ElleFen.IconSet.SplitMenu(283700) <> 0) Then Exit Sub
            Dim dsT As System.Data.DataSet = ElleFen.SymbolScope.SplitMenu()
            ' Unlike the toolbar handlers, this query uses a single LineManager call with no
            ' trailing NodeService(2067) text. That shape must be kept apart from the one in the
            ' toolbar handlers.
            dsT = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(467589), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283704))))))
            ' The field test is compared directly here, without the If(…, 1, 0) step used in the
            ' toolbar handlers.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dsT), ElleFen.IconSet.SplitMenu(283708)))) = ElleFen.IconSet.SplitMenu(283712) Then
                Dim uyari As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(467767), ElleFen.IconSet.SplitMenu(283716), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' bym and queryList are both filled from values read from the form through the
                ' same DiskManager chain. The only difference is the IconSet key, and NetworkQueue
                ' is used instead of Selection for the second.
                ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283720))))
                ElleFen.ConfigOptions.queryList = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283724))))
                ElleFen.PartitionScope.SplitMenu(ElleFen.SymbolHelperConditionTable.SplitMenu(My.Forms.BANKA_HAREKETLER), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283728)))))
                ' Two separate dpi fields get IDs read from the form through separate keys. Both
                ' are assigned before the AssemblySettings and ActivityTable calls on
                ' BANKA_HAREKETLER, so those calls run with the new IDs already in place.
                ElleFen.SelectionLoader.dpi.BANKA_SECILEN_BANKA_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283732))))
                ElleFen.SelectionLoader.dpi.BANKA_HAREKET_SECILEN_BANKA_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.TextFileResolverConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(283736))))
                ElleFen.AssemblySettings.SplitMenu(ElleFen.ViewManagerConditionTable.SplitMenu(My.Forms.BANKA_HAREKETLER))
                ' As in the toolbar handlers, the DialogResult is stored but not examined.
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKETLER)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles MenuButton_HizliAra. The Boolean from ActivitySerializer is kept in sonuc, but
    ''' ClearContext runs afterwards on the same object whatever that value is.
    ''' </summary>
    Private Sub DOSYALARI_TOOLBARDAN_AC_Click(sender As Object, e As EventArgs) Handles MenuButton_HizliAra.Click
        Dim sonuc As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.AspectEventArgsToolboxLayout.SplitMenu(Me))
        ElleFen.ImageOptions.ClearContext(ElleFen.AspectEventArgsToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_Yenile. It resets the search and sort state in dpi and then reloads
    ''' through cfp, so the reload runs with the cleared criteria.
    ''' </summary>
    Private Sub B120_PANELDEN_KALDIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_Yenile.Click
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AspectEventArgsToolboxLayout.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.BANKA_KARTLAR_LISTESI_ARAMA___SORGU)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.BANKA_KARTLAR_LISTESI_ARAMA___DEGER)
        ElleFen.SelectionLoader.dpi.BANKA_KARTLAR_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' Same PageServiceConditionTable call shape as the sort handlers, but its third argument
        ' comes from two form-derived lookups instead of ReferenceLoader.
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.BookmarkEditorConditionTable.SplitMenu(ElleFen.TemplateContextToolboxLayout.SplitMenu(Me)))
        ' AssemblySettings.SplitMenu is the single call that every menu button below uses. Each
        ' button differs only in which form-derived object it passes.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.BitmapResolverConditionTable.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_DetayliAra and passes the object from RegistryProviderToolboxLayout.
    ''' </summary>
    Private Sub B120_DOSYALARI_TOOLBARDAN_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_DetayliAra.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.RegistryProviderToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_Yazdir and passes the object from LineStreamToolboxLayout.
    ''' </summary>
    Private Sub B120_PANELDEN_BUYUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_Yazdir.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.LineStreamToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_BankaEkle and passes the object from TemplateTableToolboxLayout.
    ''' </summary>
    Private Sub B120_DOSYALARI_PANELDEN_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_BankaEkle.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.TemplateTableToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_Goster and passes the object from XmlFileToolboxLayout.
    ''' </summary>
    Private Sub B120_PANELDEN_KUCULT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_Goster.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.XmlFileToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_Sil and passes the object from FileDictionaryToolboxLayout.
    ''' </summary>
    Private Sub B120_MENUYE_EKLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_Sil.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.FileDictionaryToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_IslemYap and passes the object from PackageToolboxLayout.
    ''' </summary>
    Private Sub B120_PANEL_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_IslemYap.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.PackageToolboxLayout.SplitMenu(Me))
    End Sub
    ''' <summary>
    ''' Handles MenuButton_Rapor and passes the object from AspectLayoutToolboxLayout.
    ''' </summary>
    Private Sub B120_LISTE_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton_Rapor.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.AspectLayoutToolboxLayout.SplitMenu(Me))
    End Sub
#End Region
#Region "Banka Kart"
    ''' <summary>
    ''' The eight sort handlers in this region share one body. Each writes its own IconSet value
    ''' into dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA, then reloads through cfp, then calls
    ''' PluginTypeToolboxLayout on the form. The write must stay first so the reload sees the new
    ''' selection.
    ''' </summary>
    Private Sub BANKA_KARTI_BANKA_SIRALAMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankaAdıAlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283740)
        ' ReferenceLoader receives the clicked menu item as sender, NodeService key 325100 shared
        ' by all eight handlers, and a value built from a per-handler IconSet key. Only the two
        ' IconSet keys change from handler to handler.
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283744)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ' Runs after the reload, so whatever it does to the form happens with the new sort already
        ' applied.
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_KART_NO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HesapAdıAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283748)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283752)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_BANKA_ADI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HesapAdıAlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283756)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283760)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_ANA_FONX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HesapTürüAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283764)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283768)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_PARA_BIRIMI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HesapTürüAlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283772)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283776)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_KAPALI_PANEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖnceEnYüksekBakiyeToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283780)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283784)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_KAPALI_PANEL_SAYFASINDAN_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖnceEnDüşükBakiyeToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283788)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283792)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_HESAP_SEC_PANELI_SAKLA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖnceEskiKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283796)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283800)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
    Private Sub BANKA_KARTI_ARAMA_PANELI_SAKLA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖnceYeniKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(283804)
        ElleFen.PageServiceConditionTable.SplitMenu(cfp, ElleFen.SolutionTokenToolboxLayout.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(283808)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.PluginTypeToolboxLayout.SplitMenu(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Handles ListeDizaynToolStripMenuItem. ConfigOptions.nextVersion is set before the
    ''' FORM_GRID_DIZAYN call, so that call runs after the shared value has changed.
    ''' </summary>
    Private Sub AYARLARI_KAYDET_Click(sender As Object, e As EventArgs) Handles ListeDizaynToolStripMenuItem.Click
        ElleFen.ConfigOptions.nextVersion = ElleFen.IconSet.SplitMenu(283812)
        Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_BANKA.CellContentClick

    End Sub

    ''' <summary>
    ''' Handles mouse-down on DGV_BANKA. When a value read from the event arguments equals the table
    ''' value, it builds a point from two more event values and calls the same
    ''' ActionResolverConditionTable helper as the BTN_MENU handler. Unlike that handler, its second
    ''' argument is TextFileResolverConditionTable(Me), the same root object that the double-click
    ''' checks read.
    ''' </summary>
    Private Sub DataGridView2_MouseDown(sender As Object, e As MouseEventArgs) Handles DGV_BANKA.MouseDown
        If ElleFen.AspectConditionTable.SplitMenu(e) = ElleFen.IconSet.SplitMenu(283816) Then ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.AspectTypeToolboxLayout.SplitMenu(Me), ElleFen.TextFileResolverConditionTable.SplitMenu(Me), New Point(ElleFen.OutlineServiceConditionTable.SplitMenu(e), ElleFen.IconEditorConditionTable.SplitMenu(e)))
    End Sub
End Class
End Namespace
