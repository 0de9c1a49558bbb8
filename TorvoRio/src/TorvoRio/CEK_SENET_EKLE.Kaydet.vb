' Handles clicks on Button_Kaydet for CEK_SENET_EKLE. It runs guard checks, and each failed check
' shows a message and leaves the handler. It then takes one of two save paths, chosen by
' ElleFen.SymbolService.SourceType. Inside each path it picks one of four CekSenetFonksiyonlari
' routines by the Cls_CekSenet.Cek_Senet_Ekleme_Tipi value in ElleFen.SymbolService.nextVersion.
' The second path first loads data by ElleFen.SymbolService.SourceId and stores a value from it in
' ElleFen.SelectionLoader.categoryCache, which every later lookup in that path reads. Only a run
' that finishes the Try without leaving reaches the closing message and the form reset after it.
Namespace TorvoRio
Partial Public Class CEK_SENET_EKLE
    Inherits Form

    ''' <summary>
    ''' Every early return below is an Exit Sub inside the Try, so it skips both the Catch and the
    ''' completion block after End Try. There is no Finally, so nothing set before such a return,
    ''' such as SelectionLoader.syncObjectDisposed, is restored when the handler leaves early.
    ''' </summary>
    Private Sub DisableSolution(e As Object, m As EventArgs) Handles Button_Kaydet.Click
        Try
            ' First guard. The DomainStack result for the value ActionSet derives from the form is
            ' compared with a constant. On a match a message is shown, that same ActionSet value
            ' is passed to ActivitySerializer, and the handler returns before any data lookup
            ' runs.
            If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ActionSet.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(176048) <> 0) = ElleFen.IconSet.SplitMenu(176052) Then
                Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372194), CType(ElleFen.IconSet.SplitMenu(176056), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                ElleFen.ActivitySerializer.SplitMenu(ElleFen.ActionSet.SplitMenu(Me))
                Exit Sub
            Else
                ' Or, unlike OrElse, evaluates both operands, so both checks on the
                ' XmlFileProvider-derived value always run. Either one matching is enough to show
                ' the message and return. The second guard is only reached when the first one did
                ' not match.
                If ElleFen.PluginStream.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Me))) = ElleFen.DockingPaneScope.SplitMenu(ElleFen.IconSet.SplitMenu(176060)) Or ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(176064) <> 0) = ElleFen.IconSet.SplitMenu(176068) Then
                    Dim Malzeme_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332260), CType(ElleFen.IconSet.SplitMenu(176072), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                    ' The value passed here is the same XmlFileProvider-derived value both
                    ' conditions above examined, so the follow-up call acts on the input that
                    ' failed the check.
                    ElleFen.ActivitySerializer.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Me))
                    Exit Sub
                End If
            End If
            ' First save path. If SourceType matches neither this constant nor the one tested at
            ' the ElseIf, no branch runs and the Try ends normally. The completion message and the
            ' form reset after End Try still follow.
            If ElleFen.SymbolService.SourceType = ElleFen.IconSet.SplitMenu(176076) Then
                Dim DS_MAL_EDIT As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' Every single quote in the GroupQueue-derived text is doubled before it is passed
                ' with the two NodeService fragments to StubList, so A'B goes in as A''B.
                ' BuilderSettings turns the StubList result into the DataSet that the next check
                ' reads.
                DS_MAL_EDIT = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(372235), ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me)).Replace("'", "''"), ElleFen.NodeService.SplitMenu(2067)))
                ' And, unlike AndAlso, evaluates both sides every time. The message is shown only
                ' when the value read from DS_MAL_EDIT differs from its constant and the
                ' GroupQueue-derived value also differs from its own. If either side equals its
                ' constant, the save goes on.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176080)))) <> ElleFen.IconSet.SplitMenu(176084) And ElleFen.CommandSite.SplitMenu(ElleFen.NodeStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me))))) <> ElleFen.IconSet.SplitMenu(176088) Then
                    Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372336), CType(ElleFen.IconSet.SplitMenu(176092), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    ElleFen.ActivitySerializer.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me))
                    Exit Sub
                End If
                ' There is no Case Else. A nextVersion value outside these four members runs no
                ' save routine in this path, yet the completion block after End Try still runs as
                ' if a save had happened.
                Select Case ElleFen.SymbolService.nextVersion
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Cek
                        ' syncObjectDisposed on SelectionLoader is set to the
                        ' DialogAttribute-derived value before that same value is tested. Each of
                        ' the four cases in this path opens with this same assignment.
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        ' When SelectionLoader.SplitMenu returns True for this value and the
                        ' ISLEM_BILGI_ID cast from an IconSet constant, a message is shown,
                        ' ActivitySerializer gets the DialogAttribute value, and the handler
                        ' returns. Only a False result reaches the save routine in the Else.
                        If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176096), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176100), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                            Exit Sub
                        Else
                            ' Alinan_Cek in this path calls Kayit_Formu_Ac_ve_Doldur with no
                            ' arguments. The other three cases differ only in the ISLEM_BILGI_ID
                            ' constant and the routine they call.
                            CekSenetFonksiyonlari.Kayit_Formu_Ac_ve_Doldur()
                        End If
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Senet
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176104), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176108), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                            Exit Sub
                        Else
                            ' Alinan_Senet calls KaydetGiris after the same guard as the case
                            ' above.
                            CekSenetFonksiyonlari.KaydetGiris()
                        End If
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Cek
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176112), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176116), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                            Exit Sub
                        Else
                            ' Verilen_Cek calls Kayit_Formu_Genislet after the same guard.
                            CekSenetFonksiyonlari.Kayit_Formu_Genislet()
                        End If

                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Senet
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176120), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176124), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                            Exit Sub
                        Else
                            ' Verilen_Senet calls KaydetCikis after the same guard.
                            CekSenetFonksiyonlari.KaydetCikis()
                        End If
                End Select
            ElseIf ElleFen.SymbolService.SourceType = ElleFen.IconSet.SplitMenu(176128) Then
                ' Second save path. DS_MAL_EDIT is filled twice here: first from the result built
                ' out of myArray for the checks below, then, once those pass, from a lookup by
                ' SourceId.
                Dim DS_MAL_EDIT As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The array must have room for every index written below. Otherwise the exception
                ' is caught at the end of the Try and the handler returns after showing the error,
                ' with no save.
                Dim myArray As String() = ElleFen.ActivatorServicePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(176132))
                ' Five slots are filled. Fixed NodeService fragments alternate with the SourceId
                ' converted by DeviceResolver and with the GroupQueue text, whose single quotes
                ' are doubled. DatabaseList then turns the whole array into the argument
                ' BuilderSettings needs.
                myArray(ElleFen.IconSet.SplitMenu(176136)) = ElleFen.NodeService.SplitMenu(372403)
                myArray(ElleFen.IconSet.SplitMenu(176140)) = ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.SourceId)
                myArray(ElleFen.IconSet.SplitMenu(176144)) = ElleFen.NodeService.SplitMenu(372530)
                myArray(ElleFen.IconSet.SplitMenu(176148)) = ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me)).Replace("'", "''")
                myArray(ElleFen.IconSet.SplitMenu(176152)) = ElleFen.NodeService.SplitMenu(2067)
                DS_MAL_EDIT = ElleFen.BuilderSettings.SplitMenu(ElleFen.DatabaseList.SplitMenu(myArray))
                ' The inner check runs only when the value read from DS_MAL_EDIT differs from its
                ' constant. When it equals the constant, both checks are skipped and the path
                ' continues to the SourceId lookup.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176156)))) <> ElleFen.IconSet.SplitMenu(176160) Then
                    ' The inner test passes three things into the nested calls: the
                    ' GroupQueue-derived value, a value read from DS_MAL_EDIT through PcitureQueue
                    ' and PartitionInvoker, and a Boolean from comparing the GroupQueue value with
                    ' a constant. A True result from WindowToken.SplitMenu shows the message and
                    ' ends the handler.
                    If ElleFen.WindowToken.SplitMenu(ElleFen.ComponentLayoutConditionTable.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me)), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176164))), ElleFen.IconSet.SplitMenu(176168)), ElleFen.NodeService.SplitMenu(90632)), ElleFen.IconSet.SplitMenu(176172) <> 0)), ElleFen.CommandSite.SplitMenu(ElleFen.NodeStack.SplitMenu(ElleFen.MenuStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me))))) <> ElleFen.IconSet.SplitMenu(176176))) Then
                        Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372336), CType(ElleFen.IconSet.SplitMenu(176180), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        ElleFen.ActivitySerializer.SplitMenu(ElleFen.GroupQueue.SplitMenu(Me))
                        Exit Sub
                    End If
                End If
                ' A fresh DataSet holds the lookup by SourceId. The value read from it on the next
                ' line becomes categoryCache, which every WindowFactoryConditionTable call below
                ' pairs with SelectionLoader.dou, so this must run before any case.
                DS_MAL_EDIT = ElleFen.SymbolScope.SplitMenu()
                DS_MAL_EDIT = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(372581), ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.SourceId), ElleFen.NodeService.SplitMenu(2067)))
                ElleFen.SelectionLoader.categoryCache = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176184))), ElleFen.IconSet.SplitMenu(176188)), ElleFen.NodeService.SplitMenu(61021)))
                ' FORMAT_671 is fetched again inside each case before its value is compared with a
                ' threshold. A nextVersion outside the four members leaves it as created here.
                Dim FORMAT_671 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The same four members as in the first path are handled here. In this path,
                ' though, each case ends in a CekSenetFonksiyonlari method that takes an id, two
                ' values and FIRMA_ADI, not a routine without arguments.
                Select Case ElleFen.SymbolService.nextVersion
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Cek
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        ' In Alinan_Cek the DialogAttribute guard comes before the FORMAT_671
                        ' prompt, while the other three cases run the prompt first. The inner
                        ' SelectionLoader test runs only when DomainStack's result for the value
                        ' and firstPropStore differs from its constant.
                        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), ElleFen.SelectionLoader.firstPropStore, ElleFen.IconSet.SplitMenu(176192) <> 0) <> ElleFen.IconSet.SplitMenu(176196) Then
                            If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176200), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                                Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176204), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        FORMAT_671 = ElleFen.SymbolScope.SplitMenu()
                        ' The text is built from a fixed fragment, a value read from DS_MAL_EDIT
                        ' and a closing fragment, then run through Selection and BuilderSettings.
                        ' DS_MAL_EDIT here holds the SourceId lookup, not the myArray result.
                        FORMAT_671 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(372702), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176208))), ElleFen.IconSet.SplitMenu(176212)), ElleFen.NodeService.SplitMenu(90595))), ElleFen.NodeService.SplitMenu(2067))))
                        ' When the value read from FORMAT_671 is above the threshold, a prompt is
                        ' shown through PartitionTable. Only the answer equal to the tested
                        ' constant stops the save; any other answer falls through to the next
                        ' checks.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(FORMAT_671), ElleFen.IconSet.SplitMenu(176216)))) > ElleFen.IconSet.SplitMenu(176220) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372821), CType(ElleFen.IconSet.SplitMenu(176224), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(176228) Then
                                Exit Sub
                            End If
                        End If
                        ' Each WindowFactoryConditionTable call with dou and categoryCache is
                        ' evaluated again at every use, six times in this case. The handler relies
                        ' on those inputs not changing between calls, so that the id, both values
                        ' and FIRMA_ADI come from the same result. A True result here shows a
                        ' message and returns.
                        If ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176232))), ElleFen.IconSet.SplitMenu(176236)), ElleFen.NodeService.SplitMenu(134190)))) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332599), CType(ElleFen.IconSet.SplitMenu(176240), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            ' In this block stok_adi is the Long that QueueLayout.SplitMenu
                            ' returns for CekSenetFonksiyonlari and a value read through
                            ' NetworkQueue. TemplateStack checks it, and it is then passed as the
                            ' first argument of the save call.
                            Dim stok_adi As Long = ElleFen.QueueLayout.SplitMenu(CekSenetFonksiyonlari, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176244))), ElleFen.IconSet.SplitMenu(176248)), ElleFen.NodeService.SplitMenu(134190))))
                            ' FIRMA_ADI starts from an IconSet default and is replaced only when
                            ' the test below matches.
                            Dim FIRMA_ADI As Long = ElleFen.IconSet.SplitMenu(176252)
                            ' If(...,1,0) turns the Boolean from NodeProvider into a number for
                            ' the comparison: True gives 1 and False gives 0. FIRMA_ADI takes the
                            ' value read through NetworkQueue only when that number equals the
                            ' constant; otherwise the default stays.
                            If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176256))), ElleFen.IconSet.SplitMenu(176260)), ElleFen.NodeService.SplitMenu(133659)))), 1, 0) = ElleFen.IconSet.SplitMenu(176264) Then
                                FIRMA_ADI = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176268))), ElleFen.IconSet.SplitMenu(176272)), ElleFen.NodeService.SplitMenu(133659)))
                            End If
                            ' A True result from TemplateStack for this stok_adi shows a message
                            ' and returns, so the save call in the Else runs only when it is
                            ' False.
                            If ElleFen.TemplateStack.SplitMenu(CekSenetFonksiyonlari, stok_adi) Then
                                Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134227), CType(ElleFen.IconSet.SplitMenu(176276), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                Exit Sub
                            Else
                                ' AddPage gets stok_adi, two values read through NetworkQueue from
                                ' the same WindowFactoryConditionTable result, and FIRMA_ADI.
                                CekSenetFonksiyonlari.AddPage(stok_adi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176280))), ElleFen.IconSet.SplitMenu(176284)), ElleFen.NodeService.SplitMenu(134190))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176288))), ElleFen.IconSet.SplitMenu(176292)), ElleFen.NodeService.SplitMenu(62254))), FIRMA_ADI)
                            End If
                        End If
                    ' The remaining three cases repeat one shared order of steps. They show the
                    ' FORMAT_671 prompt, then run the DialogAttribute guard, then the NodeProvider
                    ' check, and finally the save call.
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Senet
                        FORMAT_671 = ElleFen.SymbolScope.SplitMenu()
                        FORMAT_671 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(372702), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176296))), ElleFen.IconSet.SplitMenu(176300)), ElleFen.NodeService.SplitMenu(90595))), ElleFen.NodeService.SplitMenu(2067))))
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(FORMAT_671), ElleFen.IconSet.SplitMenu(176304)))) > ElleFen.IconSet.SplitMenu(176308) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372821), CType(ElleFen.IconSet.SplitMenu(176312), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(176316) Then
                                Exit Sub
                            End If
                        End If
                        ' Unlike in Alinan_Cek, syncObjectDisposed is set only after the
                        ' FORMAT_671 prompt, so a stop at that prompt leaves it with whatever
                        ' value it held before this click.
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), ElleFen.SelectionLoader.firstPropStore, ElleFen.IconSet.SplitMenu(176320) <> 0) <> ElleFen.IconSet.SplitMenu(176324) Then
                            If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176328), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                                Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176332), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176336))), ElleFen.IconSet.SplitMenu(176340)), ElleFen.NodeService.SplitMenu(134190)))) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332599), CType(ElleFen.IconSet.SplitMenu(176344), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            Dim stok_adi As Long = ElleFen.QueueLayout.SplitMenu(CekSenetFonksiyonlari, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176348))), ElleFen.IconSet.SplitMenu(176352)), ElleFen.NodeService.SplitMenu(134190))))
                            Dim FIRMA_ADI As Long = ElleFen.IconSet.SplitMenu(176356)
                            If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176360))), ElleFen.IconSet.SplitMenu(176364)), ElleFen.NodeService.SplitMenu(133659)))), 1, 0) = ElleFen.IconSet.SplitMenu(176368) Then
                                FIRMA_ADI = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176372))), ElleFen.IconSet.SplitMenu(176376)), ElleFen.NodeService.SplitMenu(133659)))
                            End If
                            If ElleFen.TemplateStack.SplitMenu(CekSenetFonksiyonlari, stok_adi) Then
                                Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134227), CType(ElleFen.IconSet.SplitMenu(176380), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                Exit Sub
                            Else
                                ' SplitMemory takes the same four arguments as AddPage in the
                                ' Alinan_Cek case.
                                CekSenetFonksiyonlari.SplitMemory(stok_adi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176384))), ElleFen.IconSet.SplitMenu(176388)), ElleFen.NodeService.SplitMenu(134190))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176392))), ElleFen.IconSet.SplitMenu(176396)), ElleFen.NodeService.SplitMenu(62254))), FIRMA_ADI)
                            End If
                        End If
                    ' Verilen_Cek follows the same order as Alinan_Senet and differs only in its
                    ' constants and the method it ends with.
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Cek
                        FORMAT_671 = ElleFen.SymbolScope.SplitMenu()
                        FORMAT_671 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(372702), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176400))), ElleFen.IconSet.SplitMenu(176404)), ElleFen.NodeService.SplitMenu(90595))), ElleFen.NodeService.SplitMenu(2067))))
                        ' The same threshold prompt as in the other cases; only the matching
                        ' answer leaves the handler.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(FORMAT_671), ElleFen.IconSet.SplitMenu(176408)))) > ElleFen.IconSet.SplitMenu(176412) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372821), CType(ElleFen.IconSet.SplitMenu(176416), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(176420) Then
                                Exit Sub
                            End If
                        End If
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), ElleFen.SelectionLoader.firstPropStore, ElleFen.IconSet.SplitMenu(176424) <> 0) <> ElleFen.IconSet.SplitMenu(176428) Then
                            If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176432), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                                Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176436), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If

                        If ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176440))), ElleFen.IconSet.SplitMenu(176444)), ElleFen.NodeService.SplitMenu(134190)))) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332599), CType(ElleFen.IconSet.SplitMenu(176448), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            Dim stok_adi As Long = ElleFen.QueueLayout.SplitMenu(CekSenetFonksiyonlari, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176452))), ElleFen.IconSet.SplitMenu(176456)), ElleFen.NodeService.SplitMenu(134190))))
                            Dim FIRMA_ADI As Long = ElleFen.IconSet.SplitMenu(176460)
                            If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176464))), ElleFen.IconSet.SplitMenu(176468)), ElleFen.NodeService.SplitMenu(133659)))), 1, 0) = ElleFen.IconSet.SplitMenu(176472) Then
                                FIRMA_ADI = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176476))), ElleFen.IconSet.SplitMenu(176480)), ElleFen.NodeService.SplitMenu(133659)))
                            End If
                            If ElleFen.TemplateStack.SplitMenu(CekSenetFonksiyonlari, stok_adi) Then
                                Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134227), CType(ElleFen.IconSet.SplitMenu(176484), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                Exit Sub
                            Else
                                ' ResolveMenu takes the same four arguments as AddPage.
                                CekSenetFonksiyonlari.ResolveMenu(stok_adi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176488))), ElleFen.IconSet.SplitMenu(176492)), ElleFen.NodeService.SplitMenu(134190))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176496))), ElleFen.IconSet.SplitMenu(176500)), ElleFen.NodeService.SplitMenu(62254))), FIRMA_ADI)
                            End If
                        End If
                    ' Verilen_Senet follows the same order and ends with DisposeOptions.
                    Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Senet
                        FORMAT_671 = ElleFen.SymbolScope.SplitMenu()
                        FORMAT_671 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(372702), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DS_MAL_EDIT), ElleFen.IconSet.SplitMenu(176504))), ElleFen.IconSet.SplitMenu(176508)), ElleFen.NodeService.SplitMenu(90595))), ElleFen.NodeService.SplitMenu(2067))))
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(FORMAT_671), ElleFen.IconSet.SplitMenu(176512)))) > ElleFen.IconSet.SplitMenu(176516) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(372821), CType(ElleFen.IconSet.SplitMenu(176520), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(176524) Then
                                Exit Sub
                            End If
                        End If
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), ElleFen.SelectionLoader.firstPropStore, ElleFen.IconSet.SplitMenu(176528) <> 0) <> ElleFen.IconSet.SplitMenu(176532) Then
                            If ElleFen.SelectionLoader.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(176536), Class_KayitGoster.ISLEM_BILGI_ID)) Then
                                Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332305), CType(ElleFen.IconSet.SplitMenu(176540), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                ElleFen.ActivitySerializer.SplitMenu(ElleFen.DialogAttribute.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        ' A True result from NodeProvider shows a message and returns before
                        ' stok_adi is computed, so QueueLayout is never called in that case.
                        If ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176544))), ElleFen.IconSet.SplitMenu(176548)), ElleFen.NodeService.SplitMenu(134190)))) Then
                            Dim stok_adi As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(332599), CType(ElleFen.IconSet.SplitMenu(176552), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            Dim stok_adi As Long = ElleFen.QueueLayout.SplitMenu(CekSenetFonksiyonlari, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176556))), ElleFen.IconSet.SplitMenu(176560)), ElleFen.NodeService.SplitMenu(134190))))
                            Dim FIRMA_ADI As Long = ElleFen.IconSet.SplitMenu(176564)
                            If If(ElleFen.NodeProvider.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176568))), ElleFen.IconSet.SplitMenu(176572)), ElleFen.NodeService.SplitMenu(133659)))), 1, 0) = ElleFen.IconSet.SplitMenu(176576) Then
                                FIRMA_ADI = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176580))), ElleFen.IconSet.SplitMenu(176584)), ElleFen.NodeService.SplitMenu(133659)))
                            End If
                            If ElleFen.TemplateStack.SplitMenu(CekSenetFonksiyonlari, stok_adi) Then
                                Dim Belge_No As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134227), CType(ElleFen.IconSet.SplitMenu(176588), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                Exit Sub
                            Else
                                ' DisposeOptions takes the same four arguments as the other
                                ' routines in this path.
                                CekSenetFonksiyonlari.DisposeOptions(stok_adi, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176592))), ElleFen.IconSet.SplitMenu(176596)), ElleFen.NodeService.SplitMenu(134190))), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.WindowFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.SelectionLoader.categoryCache)), ElleFen.IconSet.SplitMenu(176600))), ElleFen.IconSet.SplitMenu(176604)), ElleFen.NodeService.SplitMenu(62254))), FIRMA_ADI)
                            End If
                        End If
                End Select
            End If

        Catch ex As Exception
            ' Any exception raised inside the Try ends the handler here after its message is shown.
            ' An index outside myArray's bounds is one such exception. The completion message and
            ' the form reset below then never run.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        ' Reached only when the Try finished without Exit Sub or an exception, including when no
        ' branch or Case matched. Any exception from here on is outside the Try, so the Catch
        ' above does not handle it.
        Dim Kayit_Mesaji As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(220476), CType(ElleFen.IconSet.SplitMenu(176608), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        ' TahsilatMod on SelectionLoader runs after every completed run, before the form decides
        ' which way to reset.
        ElleFen.SelectionLoader.TahsilatMod()
        ' The PcitureContext result for the ToolbarSetProjectScope value chooses the reset. If it
        ' is True, this form's date pickers and controls are reset in place. If it is False, the
        ' form is cleared and the CEK_SENET_ANA default instance is called.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.ToolbarSetProjectScope.SplitMenu(Me)) Then
            ' bugun is read again from BitmapEditor before each picker is set, so each picker gets
            ' the value current at its own assignment rather than one shared reading.
            Dim ilkTarih As DateTimePicker = ElleFen.DialogSettings.SplitMenu(Me)
            Dim bugun As Date = ElleFen.BitmapEditor.SplitMenu()
            ElleFen.DialogEditor.SplitMenu(ilkTarih, ElleFen.FileManager.SplitMenu(bugun))
            Dim sonTarih As DateTimePicker = ElleFen.FunctionStack.SplitMenu(Me)
            bugun = ElleFen.BitmapEditor.SplitMenu()
            ' The value set on sonTarih is built from the date text, the separator fragment and a
            ' part EditorInfo derives from a fresh bugun. StubList combines the three, and
            ' TextFileSet converts the result before DialogEditor applies it.
            Dim tarihMetni As String = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(bugun))
            Dim ayrac As String = ElleFen.NodeService.SplitMenu(1259)
            bugun = ElleFen.BitmapEditor.SplitMenu()
            ElleFen.DialogEditor.SplitMenu(sonTarih, ElleFen.TextFileSet.SplitMenu(ElleFen.StubList.SplitMenu(tarihMetni, ayrac, ElleFen.EditorInfo.SplitMenu(bugun))))
            ' The DriveEventArgs control value gets a value SelectionResolver builds from a fixed
            ' fragment. The vadeTarihiSon step reads that same control through OutlineStream, so
            ' this assignment has to come first.
            ElleFen.RegistrySite.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(Me), ElleFen.SelectionResolver.SplitMenu(ElleFen.NodeService.SplitMenu(373071)))
            Dim vadeTarihi As DateTimePicker = ElleFen.QueueScope.SplitMenu(Me)
            bugun = ElleFen.BitmapEditor.SplitMenu()
            ElleFen.DialogEditor.SplitMenu(vadeTarihi, ElleFen.FileManager.SplitMenu(bugun))
            Dim vadeTarihiSon As DateTimePicker = ElleFen.QueueScope.SplitMenu(Me)
            ' Unlike the other date values, bugun comes from TemplateDesignerConditionTable here.
            ' BookmarkResolver combines it with the value AssemblyQueueProjectScope reads from the
            ' DriveEventArgs control.
            bugun = ElleFen.TemplateDesignerConditionTable.SplitMenu()
            ElleFen.DialogEditor.SplitMenu(vadeTarihiSon, ElleFen.BookmarkResolver.SplitMenu(bugun, ElleFen.AssemblyQueueProjectScope.SplitMenu(ElleFen.OutlineStream.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(Me)))))
            ' The BitmapContext value gets ProjectTypePartitionSettings.nextVersion. The
            ' XmlFileProvider value gets a Server-converted IconSet.ReadValue result, not a
            ' SplitMenu one.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.BitmapContext.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.XmlFileProvider.SplitMenu(Me), ElleFen.Server.SplitMenu(ElleFen.IconSet.ReadValue(176612)))
            ' The ActionSet value, the one the first guard tested, also gets
            ' ProjectTypePartitionSettings.nextVersion.
            ElleFen.ClientEventArgs.SplitMenu(ElleFen.ActionSet.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        Else
            ' ClearContext and TreeNodeSettingsProjectScope each receive this form and a Boolean
            ' from comparing an IconSet value with zero.
            ElleFen.Dialog.ClearContext(Me, ElleFen.IconSet.SplitMenu(176616) <> 0)
            ElleFen.TreeNodeSettingsProjectScope.SplitMenu(Me, ElleFen.IconSet.SplitMenu(176620) <> 0)
            ' My.Forms.CEK_SENET_ANA is the project's default instance of that form, created on
            ' first access if none exists. Its ContextDesigner value is passed to
            ' AssemblySettings.
            ElleFen.AssemblySettings.SplitMenu(ElleFen.ContextDesigner.SplitMenu(My.Forms.CEK_SENET_ANA))
        End If
    End Sub

End Class
End Namespace
