' Holds save-time handlers for an invoice-movement form. Two guarded lookup routines each build a
' DataSet from a query keyed by a control-derived value and write one of two formatted results
' through BS to a form target. A dispatch handler branches on ElleFen.ToolboxToken.Hareket_Tipi
' and, after an optional pre-check, passes ToolboxToken.Fatura_ID to a recording call. Only after
' that does it show a message and run follow-up calls. State shared across handlers lives in
' ToolboxToken (Hareket_Tipi, Fatura_ID, Acilis_Yeri, Islem_Tipi) and in the two Boolean fields
' that stop repeat runs of the lookups.
Namespace TorvoRio
Partial Public Class FATURA_HAREKET
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created with the form and passed as the first argument to ElleFen.DirectoryStack.SplitMenu
    ''' in both lookup routines, together with a value cast to Class1.FORMATLAMATIPI that picks the
    ''' formatting.
    ''' </summary>
    Dim BS As New Class1
    Dim Fatura_OdemeTahsilat As Cls_Fatura_OdemeTahsilat

    ''' <summary>
    ''' Guard for SplitMenu. It is read first, and it is assigned only at the end of a run that
    ''' reached one of the two writes. Once that assignment makes it True, later calls return at
    ''' once.
    ''' </summary>
    Dim islem_KDV_Dahil As Boolean
    ''' <summary>
    ''' Guard for ClearContext. When True, ClearContext returns before any lookup or query runs.
    ''' </summary>
    Dim KismiOdeme As Boolean

    ''' <summary>
    ''' Does its work only after three early exits pass, then loads a DataSet keyed by the value
    ''' read through ProjectDesigner.SplitMenu(Me) and MenuSite. A numeric field from that DataSet
    ''' decides which formatted value is written. Every exception is reported through
    ''' OutlineToken.SplitMenu and followed by ClientQueue.SplitMenu, so no exception reaches the
    ''' caller.
    ''' </summary>
    Private Sub SplitMenu(e As Long)
        Try
            If islem_KDV_Dahil Then
                Exit Sub
            End If
            ' If(...,1,0) turns the Boolean result into an Integer so it can be compared with the
            ' numeric lookup. A True result becomes 1, and the method returns when the lookup also
            ' yields 1.
            If If(ElleFen.PackageQueue.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), 1, 0) = ElleFen.IconSet.SplitMenu(320308) Then
                Exit Sub
            End If
            ' Returns when the control value equals FormCollectionPartitionSettings.nextVersion,
            ' so the query below is never built from that value.
            If ElleFen.MenuSite.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = ElleFen.FormCollectionPartitionSettings.nextVersion Then
                Exit Sub
            End If
            ' The first assignment only gives Ds a starting DataSet; the next line replaces it
            ' with the query result.
            Dim Ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The query text is the NodeService string joined by LineManager with the same control
            ' value tested in the guards above, so the result depends on that value.
            Ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(499355), ElleFen.MenuSite.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)))))
            ' Reads a field from Ds and converts it with ClientType before comparing it with a
            ' looked-up threshold. A value above the threshold takes the branch that formats data
            ' from Ds. Anything else, including a value equal to the threshold, takes the fixed
            ' fallback.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds), ElleFen.IconSet.SplitMenu(320312)))) > ElleFen.IconSet.SplitMenu(320316) Then
                ' Reads a second field from Ds and passes it through PartitionInvoker and
                ' PcitureQueue with another lookup, then through Selection with a NodeService
                ' string. BS formats the result as the cast FORMATLAMATIPI kind, and
                ' PartitionScope applies it to the target returned by
                ' PackageConverterPartitionSettings.SplitMenu(Me).
                ElleFen.PartitionScope.SplitMenu(ElleFen.PackageConverterPartitionSettings.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(BS, _
                              ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds), ElleFen.IconSet.SplitMenu(320320))), ElleFen.IconSet.SplitMenu(320324)), ElleFen.NodeService.SplitMenu(52250))), _
                              CType(ElleFen.IconSet.SplitMenu(320328), Class1.FORMATLAMATIPI))))
            Else
                ' The fallback formats a FunctionInvoker value instead of data from Ds but writes
                ' to the same PartitionScope target. That target is therefore written whichever
                ' branch runs.
                ElleFen.PartitionScope.SplitMenu(ElleFen.PackageConverterPartitionSettings.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(BS, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(320332)), CType(ElleFen.IconSet.SplitMenu(320336), Class1.FORMATLAMATIPI))))
            End If
            ' This is reached only after one of the writes succeeds. An exception earlier jumps to
            ' the Catch and leaves the flag unchanged, so a later call runs the whole routine
            ' again.
            islem_KDV_Dahil = ElleFen.IconSet.SplitMenu(320340) <> 0
        Catch ex As Exception
            ' Reports the exception, and the ClientQueue call follows. Nothing is rethrown, so the
            ' form stays open after a failed lookup.
            ElleFen.OutlineToken.SplitMenu(ex)
            ElleFen.ClientQueue.SplitMenu()
        End Try
    End Sub

    ''' <summary>
    ''' Has the same shape as SplitMenu but reads its control through BookmarkLayout.SplitMenu(Me)
    ''' and uses KismiOdeme as its guard. Its second guard is a ConnectionInfo call given Nothing
    ''' and a Boolean, not a comparison with nextVersion. It never assigns its own guard field, so
    ''' each call that passes the guards queries again.
    ''' </summary>
    Private Sub ClearContext(e As Long)
        Try
            If KismiOdeme Then
                Exit Sub
            End If
            ' The Boolean from PackageQueue is mapped to 1 or 0 for the numeric comparison, as in
            ' SplitMenu.
            If If(ElleFen.PackageQueue.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), 1, 0) = ElleFen.IconSet.SplitMenu(320344) Then
                Exit Sub
            End If
            ' Returns when ConnectionInfo.SplitMenu reports True for the control value. Its second
            ' argument is Nothing and its third comes from a lookup compared with zero.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320348) <> 0) Then
                Exit Sub
            End If
            Dim Ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The query differs from SplitMenu's in the NodeService text and in the control it is
            ' keyed by.
            Ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(499503), ElleFen.MenuSite.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)))))
            ' The same threshold rule as SplitMenu applies: only a value strictly greater than the
            ' threshold uses data from Ds.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds), ElleFen.IconSet.SplitMenu(320352)))) > ElleFen.IconSet.SplitMenu(320356) Then
                ' Writes to the same PackageConverterPartitionSettings target as SplitMenu.
                ' Whichever of the two routines runs last decides what that target holds.
                ElleFen.PartitionScope.SplitMenu(ElleFen.PackageConverterPartitionSettings.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(BS, _
                              ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Ds), ElleFen.IconSet.SplitMenu(320360))), ElleFen.IconSet.SplitMenu(320364)), ElleFen.NodeService.SplitMenu(4616))), _
                              CType(ElleFen.IconSet.SplitMenu(320368), Class1.FORMATLAMATIPI))))
            Else
                ' The fixed fallback is used when the Ds field is at or below the threshold.
                ElleFen.PartitionScope.SplitMenu(ElleFen.PackageConverterPartitionSettings.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(BS, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(320372)), CType(ElleFen.IconSet.SplitMenu(320376), Class1.FORMATLAMATIPI))))
            End If
        Catch ex As Exception
            ' Exceptions are handled here, as in SplitMenu, and not passed on.
            ElleFen.OutlineToken.SplitMenu(ex)
            ElleFen.ClientQueue.SplitMenu()
        End Try
    End Sub

    ''' <summary>
    ''' Makes one call with the form and a Boolean built from a lookup compared with zero.
    ''' DisableSolution makes the same call near its end with a different lookup.
    ''' </summary>
    Private Sub BuildActivator(sender As Object, e As EventArgs)
        ElleFen.ImageFactoryPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(320380) <> 0)
    End Sub

    ''' <summary>
    ''' The Select records one movement. The message and follow-up steps after End Select run only
    ''' if no exception occurred and no Kasa or Banka pre-check returned early. Hareket_Tipi has no
    ''' Case Else, so an unmatched value records nothing but still reaches the message and follow-up
    ''' calls.
    ''' </summary>
    Private Sub DisableSolution(sender As Object, e As EventArgs)
        Try
            ' The case name has a prefix (Kasa_, Banka_, Cek_, Senet_) and an invoice kind. The
            ' prefix only decides whether a check runs first. The invoice kind picks the recording
            ' call, and that pairing is the same under every prefix: Mal_Alis payment goes to
            ' OdemeTahsilat.SplitMenu, Toptan_Satis to Fatura.SplitMemory, Perakende_Satis
            ' to DisposeOptions, Mal_Alis_Iade to JoinToolbox, Toptan_Satis_Iade to CleanClient
            ' and Perakende_Satis_Iade to ShowDialog.
            Select Case ElleFen.ToolboxToken.Hareket_Tipi
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Mal_Alis_Faturasi_Odeme
                    ' Kasa cases test a value from the ProjectDesigner control through
                    ' ClientLayout and DomainStack. When it equals the lookup, a message is shown
                    ' and nothing is recorded.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320384) <> 0) = ElleFen.IconSet.SplitMenu(320388) Then
                        Dim Dr As MsgBoxResult
                        ' The message text comes from NodeService 332382. The Banka cases use
                        ' 332185 in this position.
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320392), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        ' Both paths of this If reach Exit Sub. ActivitySerializer is therefore
                        ' called for its effect on the control, and the handler then returns,
                        ' skipping the follow-up steps after End Select.
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ' Every case sets syncObjectDisposed from CommandService.SplitMenu(Me)
                        ' just before its recording call.
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        OdemeTahsilat.SplitMenu(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same pre-check and exit as the previous case. Only the lookup numbers and the
                ' recording call differ.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320396) <> 0) = ElleFen.IconSet.SplitMenu(320400) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320404), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.SplitMemory(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same pre-check pattern as the other Kasa cases.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320408) <> 0) = ElleFen.IconSet.SplitMenu(320412) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320416), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.DisposeOptions(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same pre-check pattern as the other Kasa cases.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Mal_Alis_Iade_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320420) <> 0) = ElleFen.IconSet.SplitMenu(320424) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320428), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.JoinToolbox(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same pre-check pattern as the other Kasa cases.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Iade_Faturasi_Odeme
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320432) <> 0) = ElleFen.IconSet.SplitMenu(320436) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320440), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.CleanClient(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Last Kasa case, with the same pre-check pattern.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Iade_Faturasi_Odeme
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320444) <> 0) = ElleFen.IconSet.SplitMenu(320448) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332382), CType(ElleFen.IconSet.SplitMenu(320452), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.ShowDialog(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Banka cases repeat the Kasa pattern but read the BookmarkLayout control, the one
                ' ClearContext uses. Their message text comes from NodeService 332185.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Mal_Alis_Faturası_Odeme
                    ' When this equality holds, nothing is recorded and the handler exits after
                    ' the message, as in the Kasa cases.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320456) <> 0) = ElleFen.IconSet.SplitMenu(320460) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320464), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        ' Both paths of this If return here as well.
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        OdemeTahsilat.SplitMenu(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same Banka pre-check, with different lookup numbers.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Toptan_Satis_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320468) <> 0) = ElleFen.IconSet.SplitMenu(320472) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320476), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.SplitMemory(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same Banka pre-check pattern.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Perakende_Satis_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320480) <> 0) = ElleFen.IconSet.SplitMenu(320484) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320488), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.DisposeOptions(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same Banka pre-check pattern.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Mal_Alis_Iade_Faturasi_Tahsilat
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320492) <> 0) = ElleFen.IconSet.SplitMenu(320496) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320500), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.JoinToolbox(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Same Banka pre-check pattern.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Toptan_Satis_Iade_Faturasi_Odeme
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320504) <> 0) = ElleFen.IconSet.SplitMenu(320508) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320512), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.CleanClient(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Last Banka case, with the same pre-check pattern.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Perakende_Satis_Iade_Faturasi_Odeme
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(320516) <> 0) = ElleFen.IconSet.SplitMenu(320520) Then
                        Dim Dr As MsgBoxResult
                        Dr = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332185), CType(ElleFen.IconSet.SplitMenu(320524), MsgBoxStyle), _
                                                                   ElleFen.NodeService.SplitMenu(239105))
                        If ElleFen.ActivitySerializer.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me)) = True Then Exit Sub
                        Exit Sub
                    Else
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                        Fatura.ShowDialog(ElleFen.ToolboxToken.Fatura_ID)
                    End If
                ' Cek cases have no pre-check. They set syncObjectDisposed and record at once, so
                ' the follow-up steps always run unless the recording call throws.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Mal_Alis_Faturası_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    OdemeTahsilat.SplitMenu(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Toptan_Satis_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.SplitMemory(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Perakende_Satis_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.DisposeOptions(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Mal_Alis_Iade_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.JoinToolbox(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Toptan_Satis_Iade_Faturasi_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.CleanClient(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Perakende_Satis_Iade_Faturasi_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.ShowDialog(ElleFen.ToolboxToken.Fatura_ID)
                ' Senet cases behave like the Cek cases: no pre-check, direct recording.
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Mal_Alis_Faturası_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    OdemeTahsilat.SplitMenu(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Toptan_Satis_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.SplitMemory(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Perakende_Satis_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.DisposeOptions(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Mal_Alis_Iade_Faturasi_Tahsilat
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.JoinToolbox(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Toptan_Satis_Iade_Faturasi_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.CleanClient(ElleFen.ToolboxToken.Fatura_ID)
                Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Perakende_Satis_Iade_Faturasi_Odeme
                    ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandService.SplitMenu(Me))
                    Fatura.ShowDialog(ElleFen.ToolboxToken.Fatura_ID)
            End Select
        Catch ex As Exception
            ' A failed recording is reported here.
            ElleFen.OutlineToken.SplitMenu(ex)
            ElleFen.ClientQueue.SplitMenu()
            ' Returning here keeps the message and follow-up calls from running after a failed
            ' recording.
            Exit Sub
        End Try

        ' Reached after a successful recording, and also when no Case matched. Its third argument
        ' is nextVersion, the value SplitMenu treats as a stop value.
        Dim Dr_cc As MsgBoxResult
        Dr_cc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(220476), CType(ElleFen.IconSet.SplitMenu(320528), MsgBoxStyle), _
                                   ElleFen.FormCollectionPartitionSettings.nextVersion)

        ' Runs after the message call returns.
        ElleFen.SelectionLoader.TahsilatMod()
        ' Makes the same kind of call as BuildActivator, with the Boolean taken from a different
        ' lookup.
        ElleFen.ImageFactoryPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(320532) <> 0)
        ' Acilis_Yeri is converted with CInt and compared with a lookup. Only on a match is
        ' FATURA_ANA passed on. My.Forms gives the project's default instance of that form and
        ' creates it if none exists yet.
        If CInt(ElleFen.ToolboxToken.Acilis_Yeri) = ElleFen.IconSet.SplitMenu(320536) Then
            ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceDictionaryToolboxLayout.SplitMenu(My.Forms.FATURA_ANA))
        End If
    End Sub

    ''' <summary>
    ''' Converts the ProjectDesigner control value with NetworkQueue into the Long that SplitMenu
    ''' takes, then calls it. SplitMenu catches its own errors, so this Try mainly covers failures
    ''' while reading and converting the value.
    ''' </summary>
    Private Sub AddPage(sender As Object, e As EventArgs)
        Try
            SplitMenu(ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me))))
        Catch ex As Exception
            ElleFen.OutlineToken.SplitMenu(ex)
            ElleFen.ClientQueue.SplitMenu()
        End Try
    End Sub

    ''' <summary>
    ''' The BookmarkLayout counterpart of AddPage: it converts that control's value the same way and
    ''' calls ClearContext.
    ''' </summary>
    Private Sub ResolveMenu(sender As Object, e As EventArgs)
        Try
            ClearContext(ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me))))
        Catch ex As Exception
            ElleFen.OutlineToken.SplitMenu(ex)
            ElleFen.ClientQueue.SplitMenu()
        End Try
    End Sub

    ''' <summary>
    ''' Stores the new Islem_Tipi in the shared ToolboxToken before the call that receives
    ''' CEK_SENET_EKBILGI, so the value is already set when that call runs. There is no Try here, so
    ''' an exception leaves this handler.
    ''' </summary>
    Private Sub SplitMemory(sender As Object, e As EventArgs)
        ElleFen.ToolboxToken.Islem_Tipi = CType(ElleFen.IconSet.SplitMenu(320540), ElleFen.ToolboxToken.OptionsInfo)
        Dim Sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_EKBILGI)
    End Sub

    ''' <summary>
    ''' Passes Fatura and the shared Fatura_ID to DiskAttribute.SplitMenu. With no Try, any
    ''' exception leaves this handler.
    ''' </summary>
    Private Sub DisposeOptions(sender As Object, e As EventArgs)
        ElleFen.DiskAttribute.SplitMenu(Fatura, ElleFen.ToolboxToken.Fatura_ID)
    End Sub

    Private Sub JoinToolbox(sender As Object, e As EventArgs)

    End Sub

End Class
End Namespace
