' Event handlers for the RAPOR_BANKA_BAKIYELER form pass closing, grid mouse clicks, column-width
' changes, a menu item, a settings button and a delete button on to ElleFen helper calls. Most
' handlers pass a value obtained through ElleFen.DomainSetConditionTable.SplitMenu(Me), along with
' shared fields of ElleFen.SelectionLoader such as dor, doz, dok and dpd, so the handlers and
' helpers share state through those fields. Delete_Click works through a chain of guards, queries
' and confirmation prompts, and only then runs its data-changing steps inside one Try block.
Namespace TorvoRio
Partial Public Class RAPOR_BANKA_BAKIYELER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

    Private Sub RAPOR_BANKA_BAKIYELER_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' The first call gets the shared SelectionLoader.dor, the form and a value derived from
        ' the form, and it runs before the second call, which gets only dor and the form.
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.DomainSetConditionTable.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
    End Sub

    Private Sub Item_Click(sender As Object, e As EventArgs)
        Dim kaynak As Object = sender
        ' The member name and the argument array built here go with the sender into
        ' ReferenceLoader, and the object it returns becomes the target of the second call below.
        Dim ozellikAdi As String = ElleFen.NodeService.SplitMenu(327129)
        Dim argumanlar As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(155936))
        argumanlar(ElleFen.IconSet.SplitMenu(155940)) = ElleFen.IconSet.SplitMenu(155944)
        Dim nesne As Object = ElleFen.ReferenceLoader.SplitMenu(kaynak, Nothing, ozellikAdi, argumanlar, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim uyeAdi As String = ElleFen.NodeService.SplitMenu(327146)
        Dim degerler As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(155948))
        ' Comparing with zero turns the stored element into a Boolean, so the value handed on is
        ' True or False, not a number.
        degerler(ElleFen.IconSet.SplitMenu(155952)) = ElleFen.IconSet.SplitMenu(155956) <> 0
        ' The last two arguments are Booleans built the same way by comparing with zero.
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(nesne, Nothing, uyeAdi, degerler, Nothing, Nothing, ElleFen.IconSet.SplitMenu(155960) <> 0, ElleFen.IconSet.SplitMenu(155964) <> 0)
    End Sub

    Private Sub Grid_MouseClick(sender As Object, e As MouseEventArgs)
        ' Only two values of tus pick a ServerStackConditionTable call, each with a different
        ' NodeService text. Any other value calls nothing there, but the Dialog call after the If
        ' still runs for every click.
        Dim tus As Integer = ElleFen.VectorStackConditionTable.SplitMenu(e)
        If tus = ElleFen.IconSet.SplitMenu(155968) Then
            ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
        ElseIf tus = ElleFen.IconSet.SplitMenu(155972) Then
            ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End If
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(155976)), ElleFen.IconSet.SplitMenu(155980) <> 0)
    End Sub

    Private Sub Grid_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
        ' While RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN is False, width changes are ignored. While it
        ' is True, every change is passed on with SelectionLoader.doz.
        If RAPOR_BANKA_BAKIYELER_GUNCELLE_IZIN Then ElleFen.TreeNodeAttributeConditionTable.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.DomainSetConditionTable.SplitMenu(Me))
    End Sub

    Private Sub Settings_Click(sender As Object, e As EventArgs)
        ' The shared ConditionScope.nextVersion is set before the ActivityTable call, so the value
        ' is already in place when that call runs with FORM_GRID_DIZAYN.
        ElleFen.ConditionScope.nextVersion = CType(ElleFen.IconSet.SplitMenu(155984), ElleFen.ConditionScope.DiskTable)
        ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    Private Sub Delete_Click(sender As Object, e As EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me))) <> ElleFen.IconSet.SplitMenu(155988) Then
            ' This guard and the next one each end the handler before any query or prompt is
            ' shown.
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(155992) Then Return
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(155996))), Nothing, ElleFen.IconSet.SplitMenu(156000) <> 0) Then Return
            ' If(..., 1, 0) turns the Boolean from BuilderConditionTable into 1 or 0 for the
            ' comparison. On a match, only the message is shown and the handler ends, because the
            ' whole Else branch is skipped.
            If If(ElleFen.BuilderConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(156004) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(363243), CType(ElleFen.IconSet.SplitMenu(156008), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The query text comes from four nested LineManager calls. They join NodeService
                ' text, a value read through DiskManager from the form-derived object, and the
                ' shared SelectionLoader.currentOutput.
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(363316), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(156012)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))
                ' Only an exact match with the constant goes on to the second query. Any other
                ' result shows a message and returns, so nothing below runs.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(156016)))) = ElleFen.IconSet.SplitMenu(156020) Then
                    ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(363580), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(156024)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))
                    ' When the second query's value is above the threshold, the user gets an extra
                    ' prompt, and a matching answer cancels the handler.
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(156028)))) > ElleFen.IconSet.SplitMenu(156032) Then
                        If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(363836), CType(ElleFen.IconSet.SplitMenu(156036), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)) = ElleFen.IconSet.SplitMenu(156040) Then Return
                    End If
                Else
                    ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(363947), CType(ElleFen.IconSet.SplitMenu(156044), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Return
                End If
                ' This last confirmation is the gate for every data-changing step. Any answer that
                ' does not match skips the Try block entirely.
                If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(364042), CType(ElleFen.IconSet.SplitMenu(156048), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)) = ElleFen.IconSet.SplitMenu(156052) Then
                    ' An exception from any step stops the remaining steps and its message is shown,
                    ' and steps that already ran are not undone here.
                    Try
                        ' This assigns the shared ElleFen.SelectionLoader.dpd, and the call
                        ' below reads it, so this line has to stay first.
                        ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(156056)))), ElleFen.NodeService.SplitMenu(4257), ElleFen.NodeService.SplitMenu(165206))
                        ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(364123), ElleFen.NodeService.SplitMenu(202886), CType(ElleFen.IconSet.SplitMenu(156060), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(156064), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                        ' This call and the PaneInvoker call further down both work on the shared
                        ' SelectionLoader.dok.
                        ElleFen.StoreConverter.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(156068)))), ElleFen.NodeService.SplitMenu(4257))
                        ' The query text is the same one used in the second check above. Running
                        ' it again here means the result reflects the steps that have just run.
                        ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(363580), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DomainSetConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(156072)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(156076)))) > ElleFen.IconSet.SplitMenu(156080) Then
                            ' The Long is read through the name given by NodeService text 61559,
                            ' and that same name is passed next to PaneInvoker together with the
                            ' value.
                            Dim kayitId As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(156084))), ElleFen.IconSet.SplitMenu(156088)), ElleFen.NodeService.SplitMenu(61559)))
                            ElleFen.PaneInvoker.SplitMenu(ElleFen.SelectionLoader.dok, ElleFen.DeviceResolver.SplitMenu(kayitId), ElleFen.NodeService.SplitMenu(61559))
                        End If
                        ' The form is refreshed only after all earlier steps succeed. An exception
                        ' skips this call, the success message and TahsilatMod.
                        ElleFen.AssemblySettings.SplitMenu(ElleFen.OptionsHelperConditionTable.SplitMenu(Me))
                        ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134569), CType(ElleFen.IconSet.SplitMenu(156092), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        ElleFen.SelectionLoader.TahsilatMod()
                    Catch ex As Exception
                        ' Only the exception's message is shown. The handler then ends without
                        ' retrying.
                        MsgBox(ex.Message, MsgBoxStyle.Critical)
                    End Try
                End If
            End If
        End If
    End Sub

End Class
End Namespace
