' Event handlers for a Windows Forms report form, declared as part of a partial class: printing, a
' grid column-header click, a grid mouse click, opening FORM_GRID_DIZAYN, and a multi-step update
' guarded by checks and prompts. Nearly every value is read or produced through shared ElleFen
' helper calls, and the form's own state is reached by passing Me into those helpers. State the
' handlers share lives in shared members such as SelectionLoader.doj,
' SelectionLoader.currentOutput and ConditionScope.nextVersion, and in the form's DS_RAPOR and
' RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN. UpdateBalances is the longest path: it reloads a DataSet up
' to three times and asks for confirmation before its Try block runs.
Namespace TorvoRio
Partial Public Class RAPOR_CARI_BAKIYELER
    Inherits System.Windows.Forms.Form

    Dim nextVersion As System.ComponentModel.IContainer
    Dim afl As DataSet
    Dim afm As Class1

    ''' <summary>
    ''' The list O is filled in a fixed order, and the final call receives it in that order, so
    ''' reordering the appends changes the position each value lands in.
    ''' </summary>
    Private Sub PrintReport(e As Object, m As EventArgs)
        ' Printing stops before building any parameters when DS_RAPOR is the same object as this shared
        ' value.
        If DS_RAPOR Is ElleFen.LineAttributePartitionSettings.nextVersion Then Exit Sub
        ' Second guard: a number derived from DS_RAPOR through four chained helper calls is
        ' compared with a constant, and on a match nothing is printed and no list is built.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_RAPOR), ElleFen.IconSet.SplitMenu(163260)))) = ElleFen.IconSet.SplitMenu(163264) Then Exit Sub
        ' O starts as a helper-created list, and each following line appends one entry built from
        ' a value read off the form through Me.
        Dim O As List(Of String) = ElleFen.LineResolver.SplitMenu()
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)))))
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.OptionsTable.SplitMenu(ElleFen.BuilderCollectionConditionTable.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.OptionsTable.SplitMenu(ElleFen.ViewFactoryConditionTable.SplitMenu(Me)))
        ' This entry and two others pass through DirectoryStack with CLS and a
        ' Class1.FORMATLAMATIPI value. The rest are added as read.
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(CLS, ElleFen.OptionsTable.SplitMenu(ElleFen.AssistantTokenConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(163268), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(CLS, ElleFen.OptionsTable.SplitMenu(ElleFen.AssemblyDesignerConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(163272), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceTokenConditionTable.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(O, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(CLS, ElleFen.OptionsTable.SplitMenu(ElleFen.LineStackConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(163276), Class1.FORMATLAMATIPI))))

        ' The single print call passes DS_RAPOR, the list O, helper strings, and the
        ' SelectionLoader.dog members ISLEMLER_YAZICI, ISLEMLER_KOPYASAYISI and
        ' ISLEMLER_YAZDIRMA_TERCIH. ISLEMLER_KOPYASAYISI is forced to Integer with CInt, which
        ' throws if the value cannot be converted. The Nothing slots are left empty.
        ElleFen.SelectionLoader.doq.SplitMenu(DS_RAPOR, ElleFen.NodeService.SplitMenu(148705), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(366114)), O, ElleFen.NodeService.SplitMenu(366183), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ElleFen.WindowSetPartitionSettings.nextVersion)
    End Sub

    ''' <summary>
    ''' Works only on the sender e. One member is looked up on e by a name string, together with an
    ''' argument array that has one slot filled. The object that comes back becomes the target of a
    ''' second named call, whose argument is a Boolean.
    ''' </summary>
    Private Sub SenderAction(e As Object, m As EventArgs)
        Dim target As Object = e
        Dim memberName As String = ElleFen.NodeService.SplitMenu(327129)
        Dim memberArgs As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(163280))
        memberArgs(ElleFen.IconSet.SplitMenu(163284)) = ElleFen.IconSet.SplitMenu(163288)
        Dim result As Object = ElleFen.ReferenceLoader.SplitMenu(target, Nothing, memberName, memberArgs, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim methodName As String = ElleFen.NodeService.SplitMenu(327146)
        Dim methodArgs As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(163292))
        ' The comparison turns the integer from IconSet into a Boolean before it is stored, so the
        ' array element holds True or False rather than a number.
        methodArgs(ElleFen.IconSet.SplitMenu(163296)) = (ElleFen.IconSet.SplitMenu(163300) <> 0)
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(result, Nothing, methodName, methodArgs, Nothing, Nothing, ElleFen.IconSet.SplitMenu(163304) <> 0, ElleFen.IconSet.SplitMenu(163308) <> 0)
    End Sub

    Private Sub GridColumnHeaderClick(e As Object, m As DataGridViewColumnEventArgs)
        ' When RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN is False, the click is ignored. Otherwise
        ' SelectionLoader.doz and a value taken from the form are handed to one helper.
        If RAPOR_CARI_BAKIYELER_GUNCELLE_IZIN = False Then Exit Sub
        ElleFen.MenuLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.StubDictionaryConditionTable.SplitMenu(Me))
    End Sub

    Private Sub GridMouseClick(e As Object, m As MouseEventArgs)
        ' The case value comes from the mouse event args. At most one of the two branches runs,
        ' and a click that matches neither goes straight to the common call below.
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(m)
            Case ElleFen.IconSet.SplitMenu(163312)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(163316)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select
        ' Runs after the Select for every click, whichever branch was taken, if any.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163320)), ElleFen.IconSet.SplitMenu(163324) <> 0)
    End Sub

    Private Sub OpenDialog(e As Object, m As EventArgs)
        ' The shared ConditionScope.nextVersion is assigned before FORM_GRID_DIZAYN is shown, so
        ' it already holds this value when that form opens.
        ElleFen.ConditionScope.nextVersion = CType(ElleFen.IconSet.SplitMenu(163328), ElleFen.ConditionScope.DiskTable)
        Dim o As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    Private Sub UpdateBalances(e As Object, m As EventArgs)
        ' Three guards read form state through Me. If any one of them matches, the handler stops
        ' before SelectionLoader.dof is checked or any prompt appears.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(163332) Then Exit Sub
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(163336) Then Exit Sub
        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163340))), Nothing, ElleFen.IconSet.SplitMenu(163344) <> 0) Then Exit Sub

        ' The Boolean from SelectionLoader.dof becomes 1 or 0 so it can be compared with an
        ' integer constant. The matching branch only shows a message and does nothing else.
        If If(ElleFen.DomainServiceConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(163348) Then
            Dim warning As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(366244), CType(ElleFen.IconSet.SplitMenu(163352), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            Dim O As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The text is joined from constant strings, a value read from the form and
            ' SelectionLoader.currentOutput, in that order. The DataSet made by SymbolScope on the
            ' line above is then replaced by the result.
            O = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(366313), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163356)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))

            ' This first check on O decides whether to continue. A match leads to a second lookup
            ' that uses different leading text; any other value shows a notice and leaves the
            ' handler.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(O), ElleFen.IconSet.SplitMenu(163360)))) = ElleFen.IconSet.SplitMenu(163364) Then
                O = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(366567), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163368)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(O), ElleFen.IconSet.SplitMenu(163372)))) > ElleFen.IconSet.SplitMenu(163376) Then
                    ' When the second lookup's number is above the constant, the user gets a
                    ' prompt. An answer equal to the constant ends the handler before the final
                    ' confirmation is shown.
                    If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(366813), CType(ElleFen.IconSet.SplitMenu(163380), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(163384) Then Exit Sub
                End If
            Else
                Dim notice As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(366922), CType(ElleFen.IconSet.SplitMenu(163388), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            End If

            ' Final confirmation: only the matching answer enters the Try block, and any other
            ' answer ends the handler with no further calls.
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(367015), CType(ElleFen.IconSet.SplitMenu(163392), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(163396) Then
                Try
                    ' SelectionLoader.doj and a value from the form are passed on first. After
                    ' that, O is reloaded with the same built text as the earlier second lookup.
                    ElleFen.DeploymentScope.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163400)))), ElleFen.NodeService.SplitMenu(8725), ElleFen.IconSet.SplitMenu(163404))
                    O = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(366567), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.StubDictionaryConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(163408)))), ElleFen.NodeService.SplitMenu(355276)), ElleFen.SelectionLoader.currentOutput), ElleFen.NodeService.SplitMenu(2067))))
                    If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(O), ElleFen.IconSet.SplitMenu(163412)))) > ElleFen.IconSet.SplitMenu(163416) Then
                        ' balance is read out of the reloaded O through a column named by a
                        ' NodeService string and converted to Long. ActionType then receives it
                        ' with doj under that same name string.
                        Dim balance As Long = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(O), ElleFen.IconSet.SplitMenu(163420))), ElleFen.IconSet.SplitMenu(163424)), ElleFen.NodeService.SplitMenu(62254)))
                        ElleFen.ActionType.SplitMenu(ElleFen.SelectionLoader.doj, ElleFen.DeviceResolver.SplitMenu(balance), ElleFen.NodeService.SplitMenu(62254))
                    End If
                    ' Whether or not the write above ran, a helper runs on a member of the form, a
                    ' completion message appears, and SelectionLoader.TahsilatMod is called last.
                    ElleFen.AssemblySettings.SplitMenu(ElleFen.ActionSettingsConditionTable.SplitMenu(Me))
                    Dim done As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134569), CType(ElleFen.IconSet.SplitMenu(163428), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    ElleFen.SelectionLoader.TahsilatMod()
                Catch yeserror As Exception
                    ' Any exception in the Try block is shown by its message with the Critical
                    ' style. Calls that finished before the exception are not reversed here.
                    MsgBox(yeserror.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

End Class
End Namespace
