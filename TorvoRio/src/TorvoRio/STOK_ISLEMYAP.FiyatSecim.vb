' Reacts to two option controls and one button on this form. Each option handler runs only when a
' check on the form passes, then fills a DataSet from a query built by ElleFen helpers and
' branches on the shared value ElleFen.StubFactory.cbe. Each branch reads values from that DataSet
' and passes them, together with the form and bmg, to ElleFen.TreeNodeDesigner.SplitMenu. The
' button handler sets a shared ElleFen.StoreFactory setting before it opens the CARI_SEC form, so
' that setting is in place when that form starts.
Namespace TorvoRio
Partial Public Class STOK_ISLEMYAP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer field of the form; no member in this file reads or assigns it.
    ''' </summary>
    Private nextVersion As System.ComponentModel.IContainer

    ''' <summary>
    ''' Runs on every CheckedChanged of Option_1SatisFiyati, which fires both when the option is
    ''' checked and when it is cleared, so the gate below decides whether any work is done.
    ''' </summary>
    Private Sub ResolveMenu(ByVal e As Object, ByVal m As System.EventArgs) Handles Option_1SatisFiyati.CheckedChanged
        ' Work happens only when this check on the form returns True; otherwise the handler
        ' returns without touching the DataSet or bmg.
        If ElleFen.PluginQueue.SplitMenu(ElleFen.ViewFactory.SplitMenu(Me)) Then
            Dim TmpDs As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The DataSet is rebuilt on each run from the same two inputs, the constant 418336 and
            ' ElleFen.StubFactory.nextVersion, so both handlers start from the same data.
            TmpDs = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(418336), ElleFen.DeviceResolver.SplitMenu(ElleFen.StubFactory.nextVersion)))
            ' Four cases are compared against ElleFen.StubFactory.cbe; when it matches none of
            ' them, the handler ends without a call.
            Select Case ElleFen.StubFactory.cbe
                Case ElleFen.StubFactory.FunctionDesigner.nextVersion
                    ' The branches share one call shape and differ only in their lookup keys and
                    ' the NodeService argument. For example, three branches pass 75783, but the
                    ' messageID branch passes 75851.
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247176))), ElleFen.IconSet.SplitMenu(247180)), ElleFen.NodeService.SplitMenu(75783))), ElleFen.IconSet.SplitMenu(247184))))

                Case ElleFen.StubFactory.FunctionDesigner.firstCaption
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247188))), ElleFen.IconSet.SplitMenu(247192)), ElleFen.NodeService.SplitMenu(75783))), ElleFen.IconSet.SplitMenu(247196))))

                Case ElleFen.StubFactory.FunctionDesigner.messageID
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247200))), ElleFen.IconSet.SplitMenu(247204)), ElleFen.NodeService.SplitMenu(75851))), ElleFen.IconSet.SplitMenu(247208))))

                Case ElleFen.StubFactory.FunctionDesigner.queryList
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247212))), ElleFen.IconSet.SplitMenu(247216)), ElleFen.NodeService.SplitMenu(75783))), ElleFen.IconSet.SplitMenu(247220))))

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Same flow as ResolveMenu for Option_2SatisFiyati, but with a different form check and an
    ''' extra early exit before the branching.
    ''' </summary>
    Private Sub SplitMemory(ByVal e As Object, ByVal m As System.EventArgs) Handles Option_2SatisFiyati.CheckedChanged
        ' The gate goes through ElleFen.PartitionDictionary instead of the ElleFen.ViewFactory
        ' used by ResolveMenu.
        If ElleFen.PluginQueue.SplitMenu(ElleFen.PartitionDictionary.SplitMenu(Me)) Then
            Dim TmpDs As DataSet = ElleFen.SymbolScope.SplitMenu()
            TmpDs = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(418336), ElleFen.DeviceResolver.SplitMenu(ElleFen.StubFactory.nextVersion)))
            ' Reads one value from the fresh DataSet and stops the handler if it equals the
            ' compared value, so no branch below runs and TreeNodeDesigner is not called.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247224)))) = ElleFen.IconSet.SplitMenu(247228) Then Exit Sub
            ' Each branch mirrors ResolveMenu's, with its own keys. Three branches pass 75816 to
            ' NodeService, while messageID passes 75886.
            Select Case ElleFen.StubFactory.cbe
                Case ElleFen.StubFactory.FunctionDesigner.nextVersion
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247232))), ElleFen.IconSet.SplitMenu(247236)), ElleFen.NodeService.SplitMenu(75816))), ElleFen.IconSet.SplitMenu(247240))))

                Case ElleFen.StubFactory.FunctionDesigner.firstCaption
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247244))), ElleFen.IconSet.SplitMenu(247248)), ElleFen.NodeService.SplitMenu(75816))), ElleFen.IconSet.SplitMenu(247252))))

                Case ElleFen.StubFactory.FunctionDesigner.messageID
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247256))), ElleFen.IconSet.SplitMenu(247260)), ElleFen.NodeService.SplitMenu(75886))), ElleFen.IconSet.SplitMenu(247264))))

                Case ElleFen.StubFactory.FunctionDesigner.queryList
                    ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessManager.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(bmg, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(TmpDs), ElleFen.IconSet.SplitMenu(247268))), ElleFen.IconSet.SplitMenu(247272)), ElleFen.NodeService.SplitMenu(75816))), ElleFen.IconSet.SplitMenu(247276))))


            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs on each click of Button_CariSec, with no condition checked first.
    ''' </summary>
    Private Sub DisposeOptions(ByVal e As Object, ByVal m As System.EventArgs) Handles Button_CariSec.Click
        ' This shared setting is assigned before CARI_SEC is opened, so the order of these two
        ' steps matters.
        ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(247280)
        Dim DOC As System.Windows.Forms.DialogResult
        ' CARI_SEC is opened through ActivityTable.SplitMenu with the My.Forms default instance,
        ' and the DialogResult it returns is kept in DOC.
        DOC = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub
End Class
End Namespace
