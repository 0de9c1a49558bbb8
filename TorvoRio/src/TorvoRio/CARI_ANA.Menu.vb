' Handlers for the CARI_ANA form's menu and button events, each a Sub with the standard (sender,
' e) event signature, and all routed through helpers on ElleFen. The seven handlers from
' ShowDialog to AddDeployment run the same sequence with different constant arguments: an
' early-out test, a guard that can return, a DataSet lookup keyed on a value read from the form,
' then either a message or a modal CARI_HAREKET_EKLE dialog. Before that dialog opens they write
' shared state on ElleFen.StoreFactory and ElleFen.SelectionLoader.dpi. The remaining handlers
' open other forms, position something at a computed Point, or pass a form member to
' ElleFen.AssemblySettings.SplitMenu.
Namespace TorvoRio
Partial Public Class CARI_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the full lookup-then-open sequence. The result depends on the constants passed to
    ''' ElleFen.IconSet.SplitMenu, so changing any one of them changes which branch runs.
    ''' ExtractCommand, SaveSymbol, AddToolbar, TestPackage, AttachSolution and AddDeployment repeat
    ''' these exact steps with their own constants.
    ''' </summary>
    Private Overloads Sub ShowDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Then part is empty, so when the value read from the form equals the constant, the
        ' handler ends and nothing below it runs. Every later step sits in the Else branch and
        ' only runs when the two values differ.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288640) Then
        Else
            ' The guard receives a value read from the form, Nothing, and a Boolean. The Boolean
            ' is False only when its constant is 0 and True for any other value. If the guard
            ' returns True, the handler exits before any DataSet is fetched and before any shared
            ' state is touched.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288644))), Nothing, ElleFen.IconSet.SplitMenu(288648) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' Builds the DataSet that every later step reads. Two fixed values are combined with a
            ' value read from the form through the same member chain the guard used, then passed
            ' through Selection and BuilderSettings. The earlier assignment from SymbolScope is
            ' replaced here, so only this result reaches the branches below.
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288652)))), ElleFen.NodeService.SplitMenu(2067))))
            ' The inner comparison becomes 1 or 0 before it is tested against a second constant.
            ' For example, if the field read from ds equals the first constant, the left side is
            ' 1, and the message branch runs only when the second constant is also 1. If the
            ' second constant is 0, the message branch runs exactly when the field and the first
            ' constant differ.
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288656)))) = ElleFen.IconSet.SplitMenu(288660), 1, 0) = ElleFen.IconSet.SplitMenu(288664) Then
                ' Shows a message built from two fixed texts and a style cast to MsgBoxStyle.
                ' Nothing follows this branch, so whatever the user answers, the handler ends
                ' without opening CARI_HAREKET_EKLE.
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288668), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ' Reads a field from the same ds through a longer chain of calls and stores it in
                ' ElleFen.StoreFactory.bys. This shared value is set before the dialog below
                ' opens, so it is already in place when that form runs.
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288672))), ElleFen.IconSet.SplitMenu(288676)), ElleFen.NodeService.SplitMenu(8725)))
                ' The same chain is evaluated a second time with its own constants, and the result
                ' goes to CARI_SECILEN_CARI_ID on the shared dpi object.
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288680))), ElleFen.IconSet.SplitMenu(288684)), ElleFen.NodeService.SplitMenu(8725)))
                ' CType to an enum does not check that the number names a defined member of
                ' Cari_Hareket_Tipi, so the constant must match one of its values.
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288688), Cls_CariHareket.Cari_Hareket_Tipi)
                ' My.Forms returns the project's default instance of CARI_HAREKET_EKLE, creating
                ' it if needed. That makes the instance prepared here the same one shown on the
                ' next line. The second argument is the name IslemAdiGetir returns for the given
                ' ISLEM_BILGI_ID.
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288692), Class_KayitGoster.ISLEM_BILGI_ID)))
                ' Opens the prepared form. The handler ends right after, so nothing in it depends
                ' on how the dialog was closed.
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as ShowDialog: early-out test, guard, DataSet lookup, then message
    ''' or CARI_HAREKET_EKLE. Only the constants differ, so a change to the shared steps has to be
    ''' made in every copy.
    ''' </summary>
    Private Sub ExtractCommand(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288696) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288700))), Nothing, ElleFen.IconSet.SplitMenu(288704) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288708)))), ElleFen.NodeService.SplitMenu(2067))))
            ' This branch picks between the message and the dialog using the same 1/0 comparison
            ' as ShowDialog, with this handler's own pair of constants.
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288712)))) = ElleFen.IconSet.SplitMenu(288716), 1, 0) = ElleFen.IconSet.SplitMenu(288720) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288724), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288728))), ElleFen.IconSet.SplitMenu(288732)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288736))), ElleFen.IconSet.SplitMenu(288740)), ElleFen.NodeService.SplitMenu(8725)))
                ' The movement type set here, together with bys and the selected ID above, is what
                ' distinguishes this handler's dialog from the others.
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288744), Cls_CariHareket.Cari_Hareket_Tipi)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288748), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ShowDialog, with its own constants for the early-out, the guard, the lookup
    ''' and the movement type passed to CARI_HAREKET_EKLE.
    ''' </summary>
    Private Sub SaveSymbol(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288752) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288756))), Nothing, ElleFen.IconSet.SplitMenu(288760) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288764)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288768)))) = ElleFen.IconSet.SplitMenu(288772), 1, 0) = ElleFen.IconSet.SplitMenu(288776) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288780), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288784))), ElleFen.IconSet.SplitMenu(288788)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288792))), ElleFen.IconSet.SplitMenu(288796)), ElleFen.NodeService.SplitMenu(8725)))
                ' Written before the form is configured and shown, so the shared movement type
                ' already holds this handler's value when the dialog opens.
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288800), Cls_CariHareket.Cari_Hareket_Tipi)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288804), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ShowDialog. The constants here decide whether the message is shown and
    ''' which movement type and operation name CARI_HAREKET_EKLE receives.
    ''' </summary>
    Private Sub AddToolbar(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288808) Then
        Else
            ' If the guard returns True, the handler exits before ds is built, and bys, the
            ' selected ID and the movement type keep whatever values they had before.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288812))), Nothing, ElleFen.IconSet.SplitMenu(288816) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288820)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288824)))) = ElleFen.IconSet.SplitMenu(288828), 1, 0) = ElleFen.IconSet.SplitMenu(288832) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288836), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288840))), ElleFen.IconSet.SplitMenu(288844)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288848))), ElleFen.IconSet.SplitMenu(288852)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288856), Cls_CariHareket.Cari_Hareket_Tipi)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288860), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ShowDialog, with its own constants throughout.
    ''' </summary>
    Private Sub TestPackage(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288864) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288868))), Nothing, ElleFen.IconSet.SplitMenu(288872) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288876)))), ElleFen.NodeService.SplitMenu(2067))))
            ' A field read from ds decides the branch, so the answer depends on the row the lookup
            ' above returns for the form's current value.
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288880)))) = ElleFen.IconSet.SplitMenu(288884), 1, 0) = ElleFen.IconSet.SplitMenu(288888) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288892), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288896))), ElleFen.IconSet.SplitMenu(288900)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288904))), ElleFen.IconSet.SplitMenu(288908)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288912), Cls_CariHareket.Cari_Hareket_Tipi)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288916), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ShowDialog, with its own constants throughout.
    ''' </summary>
    Private Sub AttachSolution(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288920) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288924))), Nothing, ElleFen.IconSet.SplitMenu(288928) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288932)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288936)))) = ElleFen.IconSet.SplitMenu(288940), 1, 0) = ElleFen.IconSet.SplitMenu(288944) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(288948), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ' bys and the selected ID are filled from two separate evaluations of the ds
                ' chain, each using its own constants.
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288952))), ElleFen.IconSet.SplitMenu(288956)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288960))), ElleFen.IconSet.SplitMenu(288964)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(288968), Cls_CariHareket.Cari_Hareket_Tipi)
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(288972), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as ShowDialog, with its own constants throughout.
    ''' </summary>
    Private Sub AddDeployment(ByVal sender As Object, ByVal e As System.EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(288976) Then
        Else
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288980))), Nothing, ElleFen.IconSet.SplitMenu(288984) <> 0) Then Return
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(213059), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DiskServiceToolboxLayout.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(288988)))), ElleFen.NodeService.SplitMenu(2067))))
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(288992)))) = ElleFen.IconSet.SplitMenu(288996), 1, 0) = ElleFen.IconSet.SplitMenu(289000) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(289004), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Else
                ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(289008))), ElleFen.IconSet.SplitMenu(289012)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(289016))), ElleFen.IconSet.SplitMenu(289020)), ElleFen.NodeService.SplitMenu(8725)))
                ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(289024), Cls_CariHareket.Cari_Hareket_Tipi)
                ' The operation name passed to the form comes from IslemAdiGetir for this
                ' handler's ISLEM_BILGI_ID constant.
                ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(289028), Class_KayitGoster.ISLEM_BILGI_ID)))
                Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_HAREKET_EKLE)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes two values from the form and a computed Point to one helper call. The Point's X is
    ''' the difference of two values and its Y comes from the first value alone. For example, if
    ''' ActionConverter yields 300 for ActivityScopeToolboxLayout and 120 for
    ''' ImageAttributeToolboxLayout, X is 180.
    ''' </summary>
    Private Sub DeployDialog(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.ImageAttributeToolboxLayout.SplitMenu(Me), ElleFen.ActivityScopeToolboxLayout.SplitMenu(Me), New Point(ElleFen.ActionConverter.SplitMenu(ElleFen.ActivityScopeToolboxLayout.SplitMenu(Me)) - ElleFen.ActionConverter.SplitMenu(ElleFen.ImageAttributeToolboxLayout.SplitMenu(Me)), ElleFen.DriveHelper.SplitMenu(ElleFen.ActivityScopeToolboxLayout.SplitMenu(Me))))
    End Sub

    ''' <summary>
    ''' Sets the shared SeciliConditionDesigner first, then opens CARI_DETAYLI_ARA. Because of this
    ''' order, the value is already set when that dialog starts.
    ''' </summary>
    Private Sub CloneView(ByVal sender As Object, ByVal e As System.EventArgs)
        ' As with the enum cast in the lookup handlers, CType to the ConditionDesigner type does
        ' not check that the number names a defined member.
        ElleFen.StoreFactory.SeciliConditionDesigner = CType(ElleFen.IconSet.SplitMenu(289032), ElleFen.StoreFactory.ConditionDesigner)
        Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_DETAYLI_ARA)
    End Sub

    ''' <summary>
    ''' Chooses between a message and the CARI_TANIMLAR dialog based on a Boolean read from
    ''' SelectionLoader.dof.
    ''' </summary>
    Private Sub RemoveXmlFile(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Boolean becomes 1 or 0 and is compared with a constant. For example, if dof yields
        ' True, the message shows only when the constant is 1; otherwise CARI_TANIMLAR opens.
        If If(ElleFen.OptionsEventArgsToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(289036) Then
            ' Unlike the lookup handlers, the third argument here is the nextVersion value of
            ' FormCollectionPartitionSettings rather than a fixed text.
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(470835), CType(ElleFen.IconSet.SplitMenu(289040), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim dr As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_TANIMLAR)
        End If
    End Sub

    ''' <summary>
    ''' Resets the list-search settings on the shared dpi object, updates CHKLst, then makes a final
    ''' call through AssemblySettings on a member of the form.
    ''' </summary>
    Private Sub OpenToolbar(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Uses the same two-argument helper that configures CARI_HAREKET_EKLE in the lookup
        ' handlers, here applied to a member of this form with
        ' ProjectTypePartitionSettings.nextVersion.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.EditorStackToolboxLayout.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' The search query and search value are both handed to ProcessFactory.SplitMenu before the
        ' sort order is reassigned.
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.CARI_KARTLAR_LISTESI_ARAMA___SORGU)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.CARI_KARTLAR_LISTESI_ARAMA___DEGER)
        ElleFen.SelectionLoader.dpi.CARI_KARTLAR_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' CHKLst is handed over together with two values taken from the form, after all three
        ' settings above have been reset.
        ElleFen.PageServiceConditionTable.SplitMenu(CHKLst, ElleFen.MenuItemLoaderToolboxLayout.SplitMenu(Me), ElleFen.BookmarkEditorConditionTable.SplitMenu(ElleFen.NodeHelperToolboxLayout.SplitMenu(Me)))
        ' Runs last, after CHKLst has been handed over, through the same AssemblySettings helper
        ' used by the single-line handlers below.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.AspectSetProjectScope.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Passes one member of the form to AssemblySettings.SplitMenu. DisableCommand, ClearActivator,
    ''' JoinMenu and ListRegistry make the same call, and the handlers differ only in which member
    ''' they pass.
    ''' </summary>
    Private Sub IncreaseEmulator(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.NetworkInvokerToolboxLayout.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' ActivitySerializer runs first and ClearContext second, both on the same member of the form.
    ''' Reversing them would hand ActivitySerializer a value ClearContext has already processed.
    ''' </summary>
    Private Sub OpenStream(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sonuc As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.EditorStackToolboxLayout.SplitMenu(Me))
        ElleFen.ImageOptions.ClearContext(ElleFen.EditorStackToolboxLayout.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Same AssemblySettings call as IncreaseEmulator, applied to the member from
    ''' DriveInvokerToolboxLayout.
    ''' </summary>
    Private Sub DisableCommand(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DriveInvokerToolboxLayout.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Same AssemblySettings call, applied to the member from ReferenceResolverToolboxLayout.
    ''' </summary>
    Private Sub ClearActivator(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.ReferenceResolverToolboxLayout.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Same AssemblySettings call, applied to the member from VectorLoaderToolboxLayout.
    ''' </summary>
    Private Sub JoinMenu(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.VectorLoaderToolboxLayout.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Same AssemblySettings call, applied to the member from FormQueueToolboxLayout.
    ''' </summary>
    Private Sub ListRegistry(ByVal sender As Object, ByVal e As System.EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.FormQueueToolboxLayout.SplitMenu(Me))
    End Sub
End Class
End Namespace
