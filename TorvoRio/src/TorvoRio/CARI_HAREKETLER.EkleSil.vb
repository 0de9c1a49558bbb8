' Handles the menu, button, grid and closing events of the CARI_HAREKETLER form, passing data
' between handlers through shared objects rather than form fields. Six near-identical handlers run
' a lookup keyed by ElleFen.StoreFactory.messageID, then either show a message or store values on
' StoreFactory and open CARI_HAREKET_EKLE as a dialog. RemoveXmlFile and OpenToolbar pass the same
' guard checks on the form's selection and pick one of two queries depending on
' ElleFen.SelectionLoader.KayitVarMi. Both then hand values from the query result to
' ElleFen.XmlFileConverterConditionTable.SplitMenu. Four small handlers only change the sort value
' on ElleFen.SelectionLoader.dpb and call ClearContext, while the closing handler resets the
' values that the others read.
Namespace TorvoRio
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a lookup keyed by StoreFactory.messageID and then either shows a message or opens
    ''' CARI_HAREKET_EKLE as a dialog. The five handlers that follow, up to CloneView, repeat these
    ''' steps word for word and differ only in their IconSet.SplitMenu arguments, so a change to
    ''' this flow has to be made in all six.
    ''' </summary>
    Private Sub AddToolbar(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The lookup query is built around ElleFen.StoreFactory.messageID. Closing the form
        ' resets that value, so it has to be set again before this runs.
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        ' The inner comparison gives 1 when the value read from tablo equals the first constant
        ' and 0 otherwise, and that 1 or 0 is then compared with a second constant. For example, a
        ' match gives 1, and the message branch runs only if the second constant also equals 1.
        ' Both constants decide the branch, so changing only one of them flips the condition.
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121424)))) = ElleFen.IconSet.SplitMenu(121428), 1, 0) = ElleFen.IconSet.SplitMenu(121432) Then
            ' The result of the message call is stored, and the handler ends after this branch, so
            ' nothing is written to StoreFactory and no dialog opens on this path.
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121436), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ' Reads a value from tablo through the same lookup chain as the check above, with
            ' different IconSet arguments. It then stores the value on the shared
            ' ElleFen.StoreFactory.bys, where it remains after this handler returns.
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121440))), ElleFen.IconSet.SplitMenu(121444)), ElleFen.NodeService.SplitMenu(8725)))
            ' The movement type is set on StoreFactory before the dialog is shown, so it is
            ' already in place for the whole time CARI_HAREKET_EKLE is open.
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121448), Cls_CariHareket.Cari_Hareket_Tipi)
            ' Passes the default CARI_HAREKET_EKLE instance together with the text that
            ' ElleFen.SelectionLoader.IslemAdiGetir returns for an ISLEM_BILGI_ID value. This has
            ' to happen before the dialog call below, which shows the same instance.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121452), Class_KayitGoster.ISLEM_BILGI_ID)))
            ' Shows the default My.Forms instance prepared above. Its DialogResult goes into
            ' dialogSonuc, and the handler ends there whatever the result is.
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Same steps and branch logic as AddToolbar, with its own set of IconSet arguments for the
    ''' check, the stored values and the dialog title.
    ''' </summary>
    Private Sub TestPackage(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121456)))) = ElleFen.IconSet.SplitMenu(121460), 1, 0) = ElleFen.IconSet.SplitMenu(121464) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121468), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121472))), ElleFen.IconSet.SplitMenu(121476)), ElleFen.NodeService.SplitMenu(8725)))
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121480), Cls_CariHareket.Cari_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121484), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as AddToolbar, with its own IconSet arguments. A change to the shared flow must
    ''' be repeated here.
    ''' </summary>
    Private Sub AttachSolution(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121488)))) = ElleFen.IconSet.SplitMenu(121492), 1, 0) = ElleFen.IconSet.SplitMenu(121496) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121500), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121504))), ElleFen.IconSet.SplitMenu(121508)), ElleFen.NodeService.SplitMenu(8725)))
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121512), Cls_CariHareket.Cari_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121516), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as AddToolbar, with its own IconSet arguments for the comparison constants, the
    ''' movement type and the ISLEM_BILGI_ID.
    ''' </summary>
    Private Sub AddDeployment(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121520)))) = ElleFen.IconSet.SplitMenu(121524), 1, 0) = ElleFen.IconSet.SplitMenu(121528) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121532), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121536))), ElleFen.IconSet.SplitMenu(121540)), ElleFen.NodeService.SplitMenu(8725)))
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121544), Cls_CariHareket.Cari_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121548), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as AddToolbar, with its own IconSet arguments. It also depends on messageID
    ''' having been set since the form was last closed.
    ''' </summary>
    Private Sub DeployDialog(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121552)))) = ElleFen.IconSet.SplitMenu(121556), 1, 0) = ElleFen.IconSet.SplitMenu(121560) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121564), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121568))), ElleFen.IconSet.SplitMenu(121572)), ElleFen.NodeService.SplitMenu(8725)))
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121576), Cls_CariHareket.Cari_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121580), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Last of the six copies of the AddToolbar flow, differing only in its IconSet arguments.
    ''' </summary>
    Private Sub CloneView(e As Object, m As EventArgs)
        Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(8766), ElleFen.DeviceResolver.SplitMenu(ElleFen.StoreFactory.messageID), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121584)))) = ElleFen.IconSet.SplitMenu(121588), 1, 0) = ElleFen.IconSet.SplitMenu(121592) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(121596), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.StoreFactory.bys = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121600))), ElleFen.IconSet.SplitMenu(121604)), ElleFen.NodeService.SplitMenu(8725)))
            ElleFen.StoreFactory.SeciliCariHareketTipi = CType(ElleFen.IconSet.SplitMenu(121608), Cls_CariHareket.Cari_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.AddinStream.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(121612), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Acts on the form's current selection. After the guards it checks whether a record exists,
    ''' loads one of two queries, asks the user to confirm, calls
    ''' XmlFileConverterConditionTable.SplitMenu with ElleFen.SelectionLoader.dou and then calls
    ''' ClearContext.
    ''' </summary>
    Private Sub RemoveXmlFile(e As Object, m As EventArgs)
        ' When this first check matches, the empty Then branch makes the handler do nothing at
        ' all, including the call that follows the Try block.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(121616) Then
        Else
            ' Returns silently, with no message, when this value taken from the form matches. The
            ' following guard and the later queries reuse the same nested lookup on the form.
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(121620) Then Return
            ' The looked-up value is passed together with Nothing and a Boolean constant. A True
            ' result ends the handler before any query or message.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121624))), Nothing, CBool(ElleFen.IconSet.SplitMenu(121628))) Then Return
            ' When this check on ElleFen.SelectionLoader.dof matches, the user gets a message
            ' and the action is not run.
            If If(ElleFen.DomainServiceConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(121632) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(338203), CType(ElleFen.IconSet.SplitMenu(121636), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' There is no Finally block. A Return inside the Try leaves the method directly,
                ' and an exception is caught and its message is shown to the user.
                Try
                    Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
                    ' ElleFen.SelectionLoader.KayitVarMi decides which query runs. The two
                    ' branches differ in the query text passed to ElleFen.NodeService.SplitMenu
                    ' and in the second argument of the final call: a value from tablo here, and
                    ' an empty string in the Else branch.
                    If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(165602), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121640)))), ElleFen.NodeService.SplitMenu(62254)) Then
                        ' The query text is made from a fixed part and the selected value through
                        ' two nested LineManager.SplitMenu calls, the outer one with an empty
                        ' string, and the result is loaded into tablo.
                        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338278), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121644)))), "")))
                        ' If the value read from tablo matches this constant, a message is shown
                        ' and the Return leaves the method. In that case neither ClearContext nor
                        ' the call after End Try runs.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121648)))) = ElleFen.IconSet.SplitMenu(121652) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(121656), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Return
                        End If
                        ' Confirmation prompt: when its result equals the constant, the handler
                        ' returns with nothing changed, again skipping the call after End Try.
                        If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(121660), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105)) = ElleFen.IconSet.SplitMenu(121664) Then Return
                        ' Both values handed over come from tablo through the same lookup chain,
                        ' using different IconSet and NodeService arguments, and a MUDAHALE_TIPI
                        ' value is passed between them.
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121668))), ElleFen.IconSet.SplitMenu(121672)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(121676), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121680))), ElleFen.IconSet.SplitMenu(121684)), ElleFen.NodeService.SplitMenu(57727))))
                        ' ClearContext runs only if the call above returns normally. If that call
                        ' throws, the Catch shows the message and ClearContext is skipped, while
                        ' the call after End Try still runs.
                        ClearContext()
                    Else
                        ' Same steps as the If branch but with a different query text, used when
                        ' KayitVarMi returns False.
                        tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338596), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121688)))), "")))
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121692)))) = ElleFen.IconSet.SplitMenu(121696) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(121700), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Return
                        End If
                        If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(121704), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105)) = ElleFen.IconSet.SplitMenu(121708) Then Return
                        ' Here the second argument is an empty string instead of a value from
                        ' tablo. The remaining arguments are built as in the If branch.
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(121712), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121716))), ElleFen.IconSet.SplitMenu(121720)), ElleFen.NodeService.SplitMenu(57727))))
                        ClearContext()
                    End If
                Catch hata As Exception
                    MsgBox(hata.Message, MsgBoxStyle.Critical)
                End Try
                ' Reached after the Try completes or after the Catch, but not after any Return
                ' inside the Try. A declined confirmation or a matching check therefore leaves the
                ' form without this call.
                ElleFen.AssemblySettings.SplitMenu(ElleFen.DatabaseStackConditionTable.SplitMenu(Me))
            End If
        End If
    End Sub

    ''' <summary>
    ''' FormClosing handler that resets the shared values the other handlers read. The messageID
    ''' reset here is why the lookup handlers need it set again on the next opening.
    ''' </summary>
    Private Sub SplitMenu(e As Object, m As FormClosingEventArgs)
        ElleFen.StoreFactory.messageID = ElleFen.IconSet.SplitMenu(121724)
        ' Both calls receive ElleFen.SelectionLoader.dor and this form, and the first one also
        ' gets the value from ToolbarEditorConditionTable.SplitMenu(Me). Both run before the dpi
        ' fields are cleared.
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ' The search value, selected account, query, sort order and date range live on the shared
        ' ElleFen.SelectionLoader.dpi, not on the form, so they outlive it. Clearing them here
        ' means the next opening starts without the previous filter.
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.CARI_HAREKET_LISTESI_ARAMA___DEGER)
        ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID = ElleFen.IconSet.SplitMenu(121728)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.CARI_HAREKET_LISTESI_ARAMA___SORGU)
        ' Unlike the three fields around it, which go through ProcessFactory.SplitMenu, the sort
        ' field is assigned a value directly.
        ElleFen.SelectionLoader.dpi.CARI_HAREKET_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.CARI_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN)
        ' Called last, with this form and a Boolean constant, after every shared value above has
        ' been reset.
        ElleFen.SelectionConditionTable.SplitMenu(Me, CBool(ElleFen.IconSet.SplitMenu(121732)))
    End Sub

    ''' <summary>
    ''' Uses the same guards and record check as RemoveXmlFile. It has no confirmation prompt, no
    ''' Try/Catch, no ClearContext call and no final call after the checks, so an exception from any
    ''' step propagates to the event's caller.
    ''' </summary>
    Private Sub OpenToolbar(e As Object, m As EventArgs)
        ' As in RemoveXmlFile, a match here lands in the empty Then branch and nothing happens.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(121736) Then
        Else
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(121740) Then Return
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121744))), Nothing, CBool(ElleFen.IconSet.SplitMenu(121748))) Then Return
            ' When this check on ElleFen.SelectionLoader.dof matches, the user gets a message
            ' and stops there. It uses a different check from the one in RemoveXmlFile.
            If If(ElleFen.ControlAttributeConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(121752) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(338914), CType(ElleFen.IconSet.SplitMenu(121756), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                Dim tablo As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' KayitVarMi chooses between the same two query texts that RemoveXmlFile uses.
                If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(165602), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121760)))), ElleFen.NodeService.SplitMenu(62254)) Then
                    tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338278), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121764)))), "")))
                    ' On a match only a message is shown. The work sits in the Else branch, so no
                    ' Return is needed.
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121768)))) = ElleFen.IconSet.SplitMenu(121772) Then
                        Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(121776), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Else
                        ' ElleFen.StoreFactory.SeciliResourceConverter is set before the call
                        ' below, which is the difference from the matching branch in
                        ' RemoveXmlFile.
                        ElleFen.StoreFactory.SeciliResourceConverter = CType(ElleFen.IconSet.SplitMenu(121780), ElleFen.StoreFactory.ResourceConverter)
                        ' Arguments are built as in RemoveXmlFile, but with a different
                        ' MUDAHALE_TIPI constant.
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121784))), ElleFen.IconSet.SplitMenu(121788)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(121792), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121796))), ElleFen.IconSet.SplitMenu(121800)), ElleFen.NodeService.SplitMenu(57727))))
                    End If
                Else
                    ' Used when KayitVarMi returns False. The call below then passes an empty
                    ' string as its second argument.
                    tablo = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(338596), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121804)))), "")))
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121808)))) = ElleFen.IconSet.SplitMenu(121812) Then
                        Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(121816), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Else
                        ' Set here too before the call, so the converter value is on StoreFactory
                        ' in both branches.
                        ElleFen.StoreFactory.SeciliResourceConverter = CType(ElleFen.IconSet.SplitMenu(121820), ElleFen.StoreFactory.ResourceConverter)
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(121824), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tablo), ElleFen.IconSet.SplitMenu(121828))), ElleFen.IconSet.SplitMenu(121832)), ElleFen.NodeService.SplitMenu(57727))))
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Column event handler for the grid. It makes its call only while
    ''' CARI_HAREKETLER_GUNCELLE_IZIN is True and otherwise does nothing.
    ''' </summary>
    Private Sub SplitMenu(e As Object, m As DataGridViewColumnEventArgs)
        If CARI_HAREKETLER_GUNCELLE_IZIN Then ElleFen.ContextScopeConditionTable.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Sets ElleFen.StoreFactory.SeciliPathStack first and then shows CARI_HAREKET_DETAYLI_ARA as a
    ''' dialog, so the value is already in place while that dialog is open.
    ''' </summary>
    Private Sub IncreaseEmulator(e As Object, m As EventArgs)
        ElleFen.StoreFactory.SeciliPathStack = CType(ElleFen.IconSet.SplitMenu(121836), ElleFen.StoreFactory.PathStack)
        Dim dialogSonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.CARI_HAREKET_DETAYLI_ARA)
    End Sub

    ''' <summary>
    ''' Each of the four sort handlers stores a different CARI_HAREKETLER_SIRALAMA value on
    ''' ElleFen.SelectionLoader.dpb and then calls ClearContext. The value is stored on the shared
    ''' object before ClearContext runs.
    ''' </summary>
    Private Sub OpenStream(e As Object, m As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(121840), Class_Query.CARI_HAREKETLER_SIRALAMA)
        ClearContext()
    End Sub

    ''' <summary>
    ''' Same as OpenStream but with its own sort constant.
    ''' </summary>
    Private Sub DisableCommand(e As Object, m As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(121844), Class_Query.CARI_HAREKETLER_SIRALAMA)
        ClearContext()
    End Sub

    ''' <summary>
    ''' Same as OpenStream but with its own sort constant.
    ''' </summary>
    Private Sub ClearActivator(e As Object, m As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(121848), Class_Query.CARI_HAREKETLER_SIRALAMA)
        ClearContext()
    End Sub

    ''' <summary>
    ''' Same as OpenStream but with its own sort constant.
    ''' </summary>
    Private Sub JoinMenu(e As Object, m As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(121852), Class_Query.CARI_HAREKETLER_SIRALAMA)
        ClearContext()
    End Sub

End Class
End Namespace
